''' <summary>
''' Holds one shared instance, created when the class loads, as the Deklarit configuration.
''' </summary>
Public Class Configuration
	Implements Deklarit.Configuration.IDeklaritConfiguration

	Public Shared Instance As Configuration = New Configuration()
End Class
