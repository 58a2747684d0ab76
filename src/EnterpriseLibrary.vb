''' <summary>
''' One shared instance holds ConfigurationContext, a bare object fixed when that instance is built.
''' </summary>
Public Class EnterpriseLibrary
	Public Shared Instance As EnterpriseLibrary = New EnterpriseLibrary()

	Public ReadOnly ConfigurationContext As Object = New Object()
End Class
