''' <summary>
''' Stand-in for what MySql.Data 6.9.5 expects of a server: MariaDB 10.10 and later list
''' collations with a NULL Id, on which the provider's Open() fails. Named in the provider
''' connection string (commandinterceptors=...), this answers the provider's own "SHOW COLLATION"
''' with the collations that have an Id, and leaves every other command alone.
''' </summary>
Public Class ShowCollationInterceptor
    Inherits BaseCommandInterceptor

    Public Overrides Function ExecuteReader(sql As String, behavior As CommandBehavior, ByRef returnValue As MySqlDataReader) As Boolean
        If sql <> "SHOW COLLATION" Then Return False
        returnValue = New MySqlCommand("SHOW COLLATION WHERE Id IS NOT NULL", ActiveConnection).ExecuteReader(behavior)
        Return True
    End Function
End Class
