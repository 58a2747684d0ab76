''' <summary>
''' Records an isolation level fixed at construction, which is ReadCommitted when the caller passes
''' none.
''' </summary>
Public Class DeklaritTransaction
	Implements Deklarit.Data.IDeklaritTransaction

	Public ReadOnly IsolationLevel As IsolationLevel

	Public Sub New(Optional ByVal isolationLevel As IsolationLevel = IsolationLevel.ReadCommitted)
		Me.IsolationLevel = isolationLevel
	End Sub
End Class
