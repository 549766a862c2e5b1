Namespace Global.ColorBankFormula
    ''' <summary>
    ''' Values that the calling program sets: the user ID after login, and the ADODB connection
    ''' strings of the user database and of the CCM database that RealColorDBFunc opens.
    ''' </summary>
    Public Module Module1
        Public wk_UserID As String
        Public connStrUser As String
        Public connStrCCM As String
    End Module
End Namespace
