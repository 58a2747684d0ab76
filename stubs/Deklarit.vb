' Stand-in for the Deklarit runtime, which no registry serves.
Namespace Global.Deklarit.Configuration
	Public Interface IDeklaritConfiguration
	End Interface

	Public MustInherit Class BusinessFrameworkContextBase
		MustOverride ReadOnly Property DeklaritConfiguration As IDeklaritConfiguration
		MustOverride ReadOnly Property EnterpriseLibraryConfigurationSource As Object
		MustOverride ReadOnly Property DataAdapterFactory As Object
		MustOverride Function GetDeklaritTransaction() As Data.IDeklaritTransaction
		MustOverride Function GetDeklaritTransaction(ByVal isolationLevel As IsolationLevel) As Data.IDeklaritTransaction
	End Class
End Namespace

Namespace Global.Deklarit.Data
	Public Interface IDeklaritTransaction
	End Interface
End Namespace
