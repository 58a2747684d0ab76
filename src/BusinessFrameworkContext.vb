''' <summary>
''' Hands the framework's base context its configuration, Enterprise Library configuration source,
''' data adapter provider and transactions, taking the first three from other shared instances and
''' building a new transaction on every call.
''' </summary>
Public Class BusinessFrameworkContext
	Inherits Deklarit.Configuration.BusinessFrameworkContextBase

	''' <summary>
	''' Shared context, created once when the class is first initialized.
	''' </summary>
	Public Shared Instance As BusinessFrameworkContext = New BusinessFrameworkContext()

	Public Overrides ReadOnly Property DeklaritConfiguration() As Deklarit.Configuration.IDeklaritConfiguration
		Get
			Return Configuration.Instance
		End Get
	End Property

	Public Overrides ReadOnly Property EnterpriseLibraryConfigurationSource() As Object
		Get
			Return EnterpriseLibrary.Instance.ConfigurationContext
		End Get
	End Property

	Public Overrides ReadOnly Property DataAdapterFactory() As Object
		Get
			' The ZenlaRix qualifier is needed: unqualified, DataAdapterFactory would resolve
			' to this property itself.
			Return ZenlaRix.DataAdapterFactory.Provider
		End Get
	End Property

	Public Overrides Function GetDeklaritTransaction() As Deklarit.Data.IDeklaritTransaction
		Return New DeklaritTransaction()
	End Function

	''' <summary>
	''' Same as the overload above, but the requested isolation level is passed to the new
	''' transaction.
	''' </summary>
	Public Overrides Function GetDeklaritTransaction(ByVal isolationLevel As System.Data.IsolationLevel) As Deklarit.Data.IDeklaritTransaction
		Return New DeklaritTransaction(isolationLevel)
	End Function

End Class
