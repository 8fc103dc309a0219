' Connects the program to a native activation library: it declares the library's exported routines
' and the fixed values passed to them. StartMisalinProtection configures the library, starts it,
' and closes the application when the returned check values do not match. Parameters and variables
' are set before the start call, and the check runs only after starting.
Imports System.Runtime.InteropServices

Module Attivazione
    ''' <summary>
    ''' This module calls only FaCryptoStart, and never FaCryptoStop.
    ''' </summary>
    Public Declare Sub FaCryptoStart Lib "MisalinAct.dll" ()
    Public Declare Sub FaCryptoStop Lib "MisalinAct.dll" ()

    Public Declare Function FaRunAsServer Lib "MisalinAct.dll" () As Boolean

    Public Declare Function FaCryptoIsFullActivated Lib "MisalinAct.dll" () As Boolean

    Public Declare Sub FaCheckSettings Lib "MisalinAct.dll" ()

    Public Declare Sub FaDisplayCryptoInfo Lib "MisalinAct.dll" ()

    Public Declare Sub FaCryptoActivate Lib "MisalinAct.dll" ()

    Public Declare Function FaCryptoParams Lib "MisalinAct.dll" _
       (ByVal sTP As String, _
        ByVal sCP As String, _
        ByVal sCF As String, _
        ByVal sSharFolder As String, _
        ByVal bUsaTcp As Boolean, _
        ByVal iAC As Int32, _
        ByVal iSC As Int32, _
        ByVal iNE As Int32, _
        ByVal iMD As Int32) As Int32

    Public Declare Function FaGetCheckValue1 Lib "MisalinAct.dll" _
       (ByVal chkv As Int32) As Int32

    Public Declare Function FaGetCheckValue2 Lib "MisalinAct.dll" _
       (ByVal chkv As Int32) As Int32

    Public Declare Function FaCryptoSetVars Lib "MisalinAct.dll" _
       (ByVal sVars As String) As Int32

    Public Const sTitoloProdotto As String = "Progetto Club e Associazioni 6"
    Public Const sCodiceProdotto As String = "CD1242"
    Public Const iCheckCode As Int32 = 1242

    Public Const cryptoAC As Int32 = 121009586
    Public Const cryptoSC As Int32 = 2119735422
    Public Const cryptoCF As String = "2642"
    Public Const cryptoNE As Int32 = 79958
    Public Const cryptoMD As Int32 = 30
    Public Const sExecutableID As String = "0"

    Public Sub StartMisalinProtection(ByVal UsaLicenzaRete As Boolean, ByVal CartellaCondivisa As String)

        Dim iResult As Int32

        ' Only the shared folder and the network flag come from the caller; every other argument
        ' is a module constant.
        iResult = FaCryptoParams(sTitoloProdotto, sCodiceProdotto, cryptoCF, CartellaCondivisa, UsaLicenzaRete, cryptoAC, cryptoSC, cryptoNE, cryptoMD)
        iResult = FaCryptoSetVars("&VAR2=0&")
        FaCryptoStart()

        ' The date argument is the OLE Automation day number, for example 2 for 1 Jan 1900. The
        ' XOR of both check values must equal cryptoAC.
        If (FaGetCheckValue1(CInt(Date.Now.Date.ToOADate)) Xor FaGetCheckValue2(iCheckCode)) <> cryptoAC Then
            ' Application.Exit asks open forms and message loops to close, then returns, so this
            ' Sub still runs to its end.
            System.Windows.Forms.Application.Exit()
        End If

    End Sub

End Module
