''' <summary>
''' The class behind My.Settings. The program keeps its settings in the GenInfo table, so it holds none itself.
''' </summary>
Partial Friend NotInheritable Class Settings
    Public Shared ReadOnly Property [Default] As New Settings
End Class
