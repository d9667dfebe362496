''' <summary>
''' Plain property holders: a command points to a connection, and an adapter holds a select command.
''' </summary>
Class mySqlCommand

    Public Property connection As mySqlConnection
    Public Property connectiontext As String

End Class


Class mySqlConnection

    Public Property connectionString As String

End Class

Class mySqldataAdpator

    Public Property selectcommand As mySqlCommand

End Class
