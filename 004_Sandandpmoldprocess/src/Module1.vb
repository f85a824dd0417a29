''' <summary>
''' Shared values of the gating calculation: Form1 writes each one and reads it back.
''' </summary>
Module Module1

    ' Flags set by the radio buttons: mould type, gating system, units
    Public varT As Integer
    Public varTT As Integer
    Public varUnit As Integer

    ' Inputs
    Public varCW As Single
    Public varWT As Single
    Public varCH As Single
    Public varGA As Single
    Public varDM As Single
    Public varHRPB As Single
    Public varDRC As Single

    ' Constants of the chosen mould type and units
    Public varCTofm As Single
    Public varTofM As Single
    Public varPA As Single
    Public varG As Single

    ' Results and intermediate terms
    Public varMFT As Single
    Public varPV As Single
    Public varPRO As Single
    Public varB As Single
    Public varA As Single
    Public varAFT As Single
    Public varMF As Single
    Public varGV As Single
End Module
