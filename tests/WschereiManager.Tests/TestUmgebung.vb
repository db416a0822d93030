''' <summary>
''' Shared steps of the manager's tests: the program folder and the forms' default instances.
''' </summary>
Public Module TestUmgebung
    Public ReadOnly Property App As String
        Get
            Return Wäscherei_Manager.My.Application.Info.DirectoryPath
        End Get
    End Property

    Friend ReadOnly Property Forms As Wäscherei_Manager.My.MyProject.MyForms
        Get
            Return Wäscherei_Manager.My.MyProject.Forms
        End Get
    End Property
End Module
