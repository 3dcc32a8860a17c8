''' <summary>
''' The program's settings that every report creates for itself: the database connection, the
''' report language, the print date and the captions from the program's config file.
''' </summary>
Public Class VELSANIA_Function
    Public SQL_Connection As String = ConfigurationManager.ConnectionStrings("SQL_Connection")?.ConnectionString
    Public ShowLang As String = "T"

    Public Function GET_DatePrint() As Date
        Return Now
    End Function

    ''' <summary>
    ''' The caption for the box in the ShowLang language, from the appSettings key
    ''' "Name.ShowLang". With no such key it raises an error, and the designer text stays.
    ''' </summary>
    Public Function Label_Text(ByVal box As Telerik.Reporting.TextBox) As String
        Dim key As String = box.Name & "." & ShowLang
        Dim text As String = ConfigurationManager.AppSettings(key)
        If text Is Nothing Then Throw New KeyNotFoundException("No caption in the config file for " & key)
        Return text
    End Function
End Class
