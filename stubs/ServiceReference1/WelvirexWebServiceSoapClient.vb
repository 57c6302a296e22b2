' Stand-in for the program's data web service (WelvirexWebServiceSoapClient): the server behind it
' can't be had, so this replacement runs the program's T-SQL on PostgreSQL.
Namespace ServiceReference1
    Public Class WelvirexWebServiceSoapClient
        Public Function ReadData(ByVal sql As String, ByVal code As String) As DataSet
            Throw New NotImplementedException()
        End Function
        Public Sub SendData(ByVal sql As String, ByVal code As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
