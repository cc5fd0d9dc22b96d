' Exposes one shared function that returns a constant greeting string without reading input.
Imports System.Data.OracleClient
Imports Oracle.DataAccess.Types
Imports Oracle.DataAccess.Client


Public Class HelloWorld

    Public Shared Function HelloNdpstr() As String
        Return "Hello .NET StoredProcedure World"
    End Function

End Class
