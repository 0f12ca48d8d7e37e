Partial Public Class NorvinixFunctions

    Public Enum FindTypeOption
        TextOption
        BinaryOption
    End Enum

    Public Enum ReaderTypeOption
        ReadType
        WriteType
    End Enum

    Public Enum TransType
        BeginTransaction
        CommitTransaction
        RollbackTransaction
        SQLExecution
    End Enum

    ''' <summary>Passed as addbackslash's stype: 0 quotes a string, 1 leaves a number bare.</summary>
    Public Enum DBType
        DBString = 0
        DBNumber = 1
    End Enum

    Public ErrorMessage As String = ""
    Public LastErrorMessage As String = ""
    Friend CarrierVar As String = ""
    Friend globalNetsysID As String = ""

    ''' <summary>
    ''' Error sink the files write through, Me("where") = ex.Message: like ProcessStatus it keeps
    ''' the last message (whatever the key) and logs a non-empty one, the key naming its source.
    ''' </summary>
    Default Public Property Item(ByVal key As String) As String
        Get
            Return ProcessStatus
        End Get
        Set(ByVal value As String)
            ProcessStatus(key) = value
        End Set
    End Property

    Public WriteOnly Property LogError() As String
        Set(ByVal value As String)
            ProcessStatus("LogError") = value
        End Set
    End Property

    ''' <summary>
    ''' Registry key of the e-mail component, present only while ReadWholeMailNoThread uses its
    ''' POP3 reader. No licence value is written into it: none is made here.
    ''' </summary>
    Private Const ActivationKeyPath As String = "Software\AEMAILLib\Activation"

    Public Sub CreateActivationKey()
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey(ActivationKeyPath).Close()
    End Sub

    Public Sub DestroyActivationKey()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKey(ActivationKeyPath, False)
    End Sub

End Class
