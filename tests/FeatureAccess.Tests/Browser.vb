Imports System.Net
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text
Imports System.Text.RegularExpressions
Imports Npgsql

''' <summary>
''' A signed-in browser on the running site: it opens the page and posts it back as a browser
''' does, sending the form's fields with __EVENTTARGET naming the control.
''' </summary>
Public Class Browser

    Public Shared ReadOnly PageUrl As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("PORT"), "8080") & "/admin/featureaccess/Default.aspx"

    Private ReadOnly _client As HttpClient

    Public Property Response As HttpResponseMessage
    Public Property Html As String

    Public Sub New(Optional user As String = "admin")
        _client = New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False})
        _client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Basic", Convert.ToBase64String(Encoding.ASCII.GetBytes(user & ":password")))
    End Sub

    Public Sub Open(Optional query As String = "")
        Read(_client.GetAsync(PageUrl & query).Result)
    End Sub

    Public Sub PostBack(target As String, Optional argument As String = "", Optional field As String = Nothing, Optional value As String = Nothing)
        Dim form As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input\b[^>]*>")
            Dim attributes = Regex.Matches(input.Value, "([\w-]+)=""([^""]*)""").ToDictionary(Function(m) m.Groups(1).Value, Function(m) WebUtility.HtmlDecode(m.Groups(2).Value))
            If attributes.ContainsKey("name") AndAlso Not attributes.ContainsKey("disabled") AndAlso
                (attributes("type") <> "radio" OrElse attributes.ContainsKey("checked")) Then
                form(attributes("name")) = If(attributes.GetValueOrDefault("value"), "")
            End If
        Next
        form("__EVENTTARGET") = target
        form("__EVENTARGUMENT") = argument
        If field IsNot Nothing Then form(field) = value
        Read(_client.PostAsync(PageUrl, New FormUrlEncodedContent(form)).Result)
    End Sub

    Public Sub ClickTab(text As String)
        PostBack("RadTabStrip1", Array.IndexOf(FeatureAccessTests.TabNames, text).ToString())
    End Sub

    Private Sub Read(message As HttpResponseMessage)
        Response = message
        Html = message.Content.ReadAsStringAsync().Result
    End Sub

    Public Function Has(id As String) As Boolean
        Return Html.Contains("id=""" & id & """")
    End Function

    ''' <summary>
    ''' The value of the checked radio button of a list, or of a text box.
    ''' </summary>
    Public Function Value(name As String) As String
        Dim input = Regex.Match(Html, "<input\b(?=[^>]*name=""" & Regex.Escape(name) & """)(?=[^>]*(checked|type=""text""))[^>]*>").Value
        Return Regex.Match(input, "value=""([^""]*)""").Groups(1).Value
    End Function

    Public Function Enabled(linkId As String) As Boolean
        Return Regex.Match(Html, "<a id=""" & linkId & """[^>]*>").Value.Contains("href=")
    End Function

End Class

''' <summary>
''' The test database, put back to its seed before each test.
''' </summary>
Public Module Database

    ''' <summary>
    ''' Runs the SQL with the values as its parameters $1, $2 and so on.
    ''' </summary>
    Public Function Execute(sql As String, ParamArray values As Object()) As Object
        Using conn As New NpgsqlConnection("Host=127.0.0.1;Database=featureaccess;Username=featureaccess;Password=featureaccess")
            conn.Open()
            Using cmd As New NpgsqlCommand(sql, conn)
                For Each value In values
                    cmd.Parameters.Add(New NpgsqlParameter With {.Value = value})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Sub Reset()
        Execute(IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "../../../../../src/App_Data/FeatureAccess.sql")))
    End Sub

End Module
