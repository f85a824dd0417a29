' Declares one part of a Windows Forms window class. It holds the form's control fields and a set
' of Single-precision working fields that the class's methods share. Because the class is Partial,
' these declarations merge at compile time with every other Partial Form1 block into one type, so
' each member name may be declared in only one of those blocks. The working fields keep their
' values for the life of the form instance and read as zero until something assigns them.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is declared Friend WithEvents. A method elsewhere in the class can subscribe to
    ''' a control's events with a Handles clause that names the field. Assigning a new object to the
    ''' field moves those subscriptions to the new object, and code anywhere in the same assembly
    ''' can reach the control.
    ''' </summary>
    Friend WithEvents LbDtr As System.Windows.Forms.Label
    Friend WithEvents TxtDthree As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents PcTr2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' RadioButton1, RadioButton2 and BtnRoundb are option buttons. With AutoCheck on, WinForms
    ''' clears the other radio buttons only among those sharing the same parent container. Moving
    ''' one of them into a different container therefore changes which choices exclude each other.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents BtnRoundb As System.Windows.Forms.RadioButton
    Friend WithEvents PcTr1 As System.Windows.Forms.PictureBox
    Friend WithEvents PcTr3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TxtFth As System.Windows.Forms.TextBox
    Friend WithEvents TxtStrth As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtLth As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtTf As System.Windows.Forms.TextBox
    Friend WithEvents TxtTi As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtSigma As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtEth As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtAth As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TxtbI As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TxtPcr As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents LbbE As System.Windows.Forms.Label
    Friend WithEvents TxtbE As System.Windows.Forms.TextBox
    Friend WithEvents LbbI As System.Windows.Forms.Label
    Friend WithEvents Lbby As System.Windows.Forms.Label
    Friend WithEvents Txtby As System.Windows.Forms.TextBox
    Friend WithEvents TxtbL As System.Windows.Forms.TextBox
    Friend WithEvents LbbL As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Pcbcase6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pcbcase5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pcbcase4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pcbcase3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pcbcase2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pcbcase1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TxtXdispl As System.Windows.Forms.TextBox
    Friend WithEvents LbStress As System.Windows.Forms.Label
    Friend WithEvents TxtDispl As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LbI As System.Windows.Forms.Label
    Friend WithEvents TxtL As System.Windows.Forms.TextBox
    Friend WithEvents Lbba As System.Windows.Forms.Label
    Friend WithEvents LbE As System.Windows.Forms.Label
    Friend WithEvents Lbbx As System.Windows.Forms.Label
    Friend WithEvents Lbq As System.Windows.Forms.Label
    Friend WithEvents LbL As System.Windows.Forms.Label
    Friend WithEvents TxtI As System.Windows.Forms.TextBox
    Friend WithEvents LbM As System.Windows.Forms.Label
    Friend WithEvents Txtbx As System.Windows.Forms.TextBox
    Friend WithEvents Txtba As System.Windows.Forms.TextBox
    Friend WithEvents TxtM As System.Windows.Forms.TextBox
    Friend WithEvents TxtP As System.Windows.Forms.TextBox
    Friend WithEvents Txtq As System.Windows.Forms.TextBox
    Friend WithEvents LbP As System.Windows.Forms.Label
    Friend WithEvents TxtE As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Pccase9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pccase8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pccase7 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtStress As System.Windows.Forms.TextBox
    Friend WithEvents Lbtstr As System.Windows.Forms.Label
    Friend WithEvents TxtDelta As System.Windows.Forms.TextBox
    Friend WithEvents TxtMuouter As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtDone As System.Windows.Forms.TextBox
    Friend WithEvents LbDone As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes a Private field. Number starts at 0 and keeps its value between
    ''' event calls for as long as this form instance lives.
    ''' </summary>
    Dim Number As Integer

#Region "Variavel Seleção"


    'Variaveis Globarl Traço
    Dim a As Single
    ''' <summary>
    ''' These Single fields hold about seven significant digits, so any value converted into them is
    ''' rounded to that precision. Visual Basic names are case-insensitive. A new member whose name
    ''' differs from one of these short names only by case, such as D beside d, would clash with the
    ''' existing field.
    ''' </summary>
    Dim b As Single
    Dim c As Single
    Dim h As Single
    Dim Dc As Single
    Dim Hc As Single
    Dim t As Single
    Dim M As Single
    Dim d As Single
    Dim Ix As Single
    Dim Iy As Single
    Dim L As Single
    Dim varDispl As Single
    Dim varXdispl As Single
    Dim Ec As Single
    Dim I As Single
    Dim P As Single
    Dim q As Single
    Dim varPcr As Single
    Dim y As Single
    Dim k As Single
    Dim Ath As Single
    Dim Sigma As Single
    Dim Tin As Single
    Dim Tfn As Single
    Dim varStrth As Single
    Dim varFth As Single
    Dim varStress As Single
    Dim vardA As Single
    Dim G As Single
    Dim Alpha As Single
    Dim Ttr As Single
    Dim Atr As Single
    Dim Tstr As Single

    'Variaveis concentradas
    Dim Done As Single
    ''' <summary>
    ''' Like the group above, these fields are private to Form1 and shared by every method of the
    ''' class. A value left by one calculation stays until something overwrites it, and a read
    ''' before any assignment returns 0.
    ''' </summary>
    Dim Dtwo As Single
    Dim Dthree As Single
    Dim Eouter As Single
    Dim Einner As Single
    Dim Muouter As Single
    Dim Muinner As Single
    Dim Delta As Single

    'Variaveis pressao interna e externa
    Dim Lpress As Single
    ''' <summary>
    ''' Single arithmetic does not throw on division by zero. If one of these fields is still 0 when
    ''' used as a divisor, the result is Infinity or NaN rather than an exception, and that value
    ''' carries into later steps.
    ''' </summary>
    Dim f As Single
    Dim Cp As Single
    Dim Pf As Single
    Dim One As Single
    Dim Two As Single
#End Region

    ''' <summary>
    ''' components is Nothing until something assigns a container to it. Because it is typed as
    ''' IContainer, disposing that container also disposes the components that were added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
End Class
