''' <summary>
''' Die Senderliste in der MySQL/MariaDB-Datenbank, deren Zugang in den Einstellungen (App.config) steht.
''' </summary>
Public Module Serveraccess
    Private Function datenbank() As MySqlLib3.MySqlLib
        Dim s As Specialized.NameValueCollection = Global.System.Configuration.ConfigurationManager.AppSettings
        Return New MySqlLib3.MySqlLib(s("dbserver"), s("dbport"), s("dbuser"), s("dbpassword"), s("dbname"))
    End Function

    Public Sub createRadio(ByVal name As String, ByVal url As String)
        ' name and url go to the two ? placeholders in this order.
        datenbank().Query("INSERT INTO radios (name, url) VALUES (?, ?)", name, url)
    End Sub

    Public Function getRadios() As MySqlLib3.MySqlLib.ResultCollection
        ' Form1.radio reads the name and url columns of these rows.
        Return datenbank().Query("SELECT name, url FROM radios")
    End Function
End Module
