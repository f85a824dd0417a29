' Starts the program by running a new Form1 on an STA thread until it closes.
Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

End Class
