''' <summary>
''' A Description whose entries come from the WDescriptionCollection user setting.
''' </summary>
Public Class WDescription
    Inherits Description
    Protected Overrides ReadOnly Property Collection() As System.Collections.Specialized.StringCollection
        Get
            Return My.Settings.WDescriptionCollection
        End Get
    End Property
End Class
