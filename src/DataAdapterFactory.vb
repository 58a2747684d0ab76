''' <summary>
''' Holds one shared instance, created when the class loads, in the Provider field.
''' </summary>
Public Class DataAdapterFactory
	Public Shared Provider As DataAdapterFactory = New DataAdapterFactory()
End Class
