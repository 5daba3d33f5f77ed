' A reference type whose only state is one public string field.
Option Strict On
Option Explicit On 
Imports System
Public Class Order
    Public No As String

End Class
