' Stand-in for the Deklarit runtime, which no registry serves.
Namespace Global.Deklarit.Configuration
	Public Interface IDeklaritConfiguration
	End Interface

	Public MustInherit Class BusinessFrameworkContextBase
		Public MustOverride ReadOnly Property DeklaritConfiguration() As IDeklaritConfiguration
		Public MustOverride ReadOnly Property EnterpriseLibraryConfigurationSource() As Object
		Public MustOverride ReadOnly Property DataAdapterFactory() As Object
		Public MustOverride Function GetDeklaritTransaction() As Data.IDeklaritTransaction
		Public MustOverride Function GetDeklaritTransaction(ByVal isolationLevel As IsolationLevel) As Data.IDeklaritTransaction
	End Class
End Namespace

Namespace Global.Deklarit.Data
	Public Interface IDeklaritTransaction
	End Interface
End Namespace
