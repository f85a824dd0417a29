''' <summary>
''' Declares a set of public, module-level variables that any code in the project can read or write
''' by name, without qualifying it with the module. Because they belong to a Module, each variable
''' exists once for the whole program rather than per object, so a value written in one place is the
''' value seen everywhere. Nothing here assigns them, so each starts at zero until other code sets
''' it. Most are Single; varLF, varDSV and varQc are Double, and the remaining ones are Integer,
''' which holds only whole numbers.
''' </summary>
Module Module1

    Public varAD As Single
    Public varMVA As Single
    Public varPFSS As Single
    Public varSFP As Single
    Public varRFP As Single
    Public varWAE As Single
    Public varGasC As Single
    Public varTofA As Single
    Public varCNV As Single
    Public varWA As Single
    Public varPW As Single
    Public varFOOT As Single
    Public varPofP As Single
    Public varH As Single
    Public varCone As Single
    Public varCtwo As Single
    Public varC As Single
    Public varZ As Single
    Public varPacc As Single
    Public varStroke As Single
    Public varVSF As Single
    Public varSlowVel As Single
    Public vardt As Single
    Public varTimeStr As Single
    Public varSlowatpr As Single
    Public varStrWprf As Single
    Public varVRV As Single
    Public varUnit As Integer
    Public varPIC As Single

    Public varSPM As Single
    Public varSone As Single
    Public varLone As Single
    Public varB As Integer
    Public varpp As Integer
    Public varA As Single
    Public varAr As Single
    Public b As Integer
    Public varAtwo As Single
    Public varStwo As Single
    Public varLtwo As Single
    Public varDeltOne As Single
    Public varDeltTwo As Single
    Public varL As Single
    Public varY As Single
    Public a As Integer

    Public varLF As Double
    Public varDSV As Double
    Public varMHP As Single
    Public varTSW As Single
    Public varDSF As Single
    Public varBD As Single
    Public varIR As Single
    Public varSF As Single
    Public varGA As Single
    Public varWPO As Single
    Public varWB As Single
    Public varDM As Single
    Public varPA As Single
    Public varCD As Single
    Public varPM As Single
    Public varPD As Single
    Public varMOPPR As Single
    Public varMMP As Single
    Public varSP As Integer
    Public varVprel As Single
    Public varPrel As Single
    Public varQsq As Single
    Public varQ As Integer
    Public varConvert As Integer
    Public varG As Single
    Public varPr As Integer
    Public varGv As Integer
    Public varQp As Single
    Public varFSV As Integer
    Public varFT As Single

    Public varTime As Single
    Public varTPS As Single
    Public varRR As Integer
    Public varBL As Single
    Public varOF As Integer
    Public varQc As Double
End Module
