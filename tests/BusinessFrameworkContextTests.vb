''' <summary>
''' Checks that BusinessFrameworkContext.Instance returns the same shared objects by reference and
''' creates transactions carrying a requested isolation level.
''' </summary>
<TestClass>
Public Class BusinessFrameworkContextTests
	<TestMethod>
	Public Sub HandsTheRuntimeItsParts()
		With BusinessFrameworkContext.Instance
			Assert.AreSame(Configuration.Instance, .DeklaritConfiguration)
			Assert.AreSame(EnterpriseLibrary.Instance.ConfigurationContext, .EnterpriseLibraryConfigurationSource)
			Assert.AreSame(DataAdapterFactory.Provider, .DataAdapterFactory)
			Assert.IsNotNull(.GetDeklaritTransaction())
			' DirectCast fails unless the returned transaction is a DeklaritTransaction.
			Assert.AreEqual(System.Data.IsolationLevel.Serializable, DirectCast(.GetDeklaritTransaction(System.Data.IsolationLevel.Serializable), DeklaritTransaction).IsolationLevel)
		End With
	End Sub
End Class
