' Pairs a stored value with display text; ToString returns Description, so anything that formats
' the object as a string shows the text.
Option Explicit On
Imports System.Data.SqlServerCe
Public Class VDPair

    Public Value As Object
    Public Description As String
    Public Sub New(ByVal NewValue As Object, ByVal NewDescription As String)
        Value = NewValue
        Description = NewDescription
    End Sub
    Public Overrides Function ToString() As String
        Return Description
    End Function
End Class
