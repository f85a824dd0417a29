' Starts the application with a new Form1 as its main window.
Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' STAThread is needed because Windows Forms uses single-threaded COM apartments.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        ' Blocks here running the message loop until the form closes.
        Application.Run(New Form1())
    End Sub

End Class
