' Defines an order whose public number field is set to "000" whenever one is constructed.
Imports System

Public Class Order
	Public No As String
	Public Sub New()
		No = "000"
	End Sub
End Class
