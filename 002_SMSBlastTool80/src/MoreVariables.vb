Module MoreVariables

    ''' <summary>
    ''' One shared form instance, created when the module is first used.
    ''' </summary>
    Friend frmGlobalSMSCenter As New GlobalSMSCenter
End Module
