''' <summary>
''' The program's settings, read through My.Settings.
''' </summary>
Friend NotInheritable Class Settings

    Public Shared ReadOnly Property [Default] As New Settings

End Class
