Imports System.Text.RegularExpressions

''' <summary>
''' The admin screens, used as a signed-in user would: a list screen (departments) adds,
''' edits and deletes a row; a form screen (holiday type detail) saves.
''' </summary>
Public Class AdminScreenTests
    <Fact>
    Public Sub DepartmentListAddsEditsAndDeletesARow()
        Dim site = SignedIn()
        Const path As String = "WebForms/frmAccountDepartments.aspx"
        Dim html = Site.Body(site.Get(path))

        html = PostBack(site, path, html, Target(html, "DetailsView1\$ctl\d+", ""), "",
                        New Dictionary(Of String, String) From {{InputNamed(html, "title=""Department"""), "Research"}, {InputNamed(html, "title=""Code"""), "RD"}})
        Assert.Contains("Research", html)

        html = PostBack(site, path, html, GridTarget(html), "Edit$" & RowIndex(html, "Research"))
        html = PostBack(site, path, html, Target(html, "GridView1\$ctl\d+\$ctl\d+", ""), "",
                        New Dictionary(Of String, String) From {{InputNamed(html, "\$txtDepartmentName"""), "Research and Development"}})
        Assert.Contains("Research and Development", html)

        html = PostBack(site, path, html, GridTarget(html), "Delete$" & RowIndex(html, "Research and Development"))
        Assert.DoesNotContain("Research and Development", html)
    End Sub

    <Fact>
    Public Sub HolidayTypeDetailFormSaves()
        Dim site = SignedIn()
        Const path As String = "AccountAdmin/AccountHolidayTypeDetail.aspx"
        Dim html = Site.Body(site.Get(path))
        Dim name = InputNamed(html, "\$txtAccountHolidayType""")

        ' A new holiday type: saving it opens its own form.
        Dim response = Post(site, path, html, "", "", New Dictionary(Of String, String) From {{name, "Public Holidays"}, {InputNamed(html, "\$btnInsert"""), "Save"}})
        Dim typePath = Site.PageOf(response).TrimStart("/"c)
        html = Site.Body(response)
        Assert.Contains("AccountHolidayTypeId=", typePath)
        Assert.Contains("value=""Public Holidays""", html)

        html = Site.Body(Post(site, typePath, html, "", "", New Dictionary(Of String, String) From {{name, "Bank Holidays"}, {InputNamed(html, "\$btnUpdate"""), "Save"}}))
        html = Site.Body(site.Get(typePath))
        Assert.Contains("value=""Bank Holidays""", html)
    End Sub

    ''' <summary>A new account's administrator, signed in.</summary>
    Private Shared Function SignedIn() As Site
        Dim site As New Site()
        site.SignIn(site.SignUp(), "secret")
        Return site
    End Function

    Private Shared Function PostBack(site As Site, path As String, html As String, target As String, argument As String,
                                     Optional values As Dictionary(Of String, String) = Nothing) As String
        Dim response = Post(site, path, html, target, argument, values)
        Dim body = Site.Body(response)
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return body
    End Function

    ''' <summary>Posts the page's form back: its hidden fields and text boxes, the event target and the given values.</summary>
    Private Shared Function Post(site As Site, path As String, html As String, target As String, argument As String,
                                 values As Dictionary(Of String, String)) As HttpResponseMessage
        Dim form As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(html, "<input ([^>]*)>")
            Dim name = Regex.Match(input.Value, "name=""([^""]+)""")
            Dim type = Regex.Match(input.Value, "type=""([^""]+)""").Groups(1).Value
            If name.Success AndAlso (type = "hidden" OrElse type = "text") Then
                form(WebUtility.HtmlDecode(name.Groups(1).Value)) = WebUtility.HtmlDecode(Regex.Match(input.Value, "value=""([^""]*)""").Groups(1).Value)
            End If
        Next
        form("__EVENTTARGET") = target
        form("__EVENTARGUMENT") = argument
        If values IsNot Nothing Then
            For Each pair In values
                form(pair.Key) = pair.Value
            Next
        End If
        Return site.Client.PostAsync(path, New FormUrlEncodedContent(form)).Result
    End Function

    ''' <summary>The name of the input whose tag matches the pattern.</summary>
    Private Shared Function InputNamed(html As String, pattern As String) As String
        For Each input As Match In Regex.Matches(html, "<input [^>]*>")
            If Regex.IsMatch(input.Value, pattern) Then
                Return Regex.Match(input.Value, "name=""([^""]+)""").Groups(1).Value
            End If
        Next
        Throw New Xunit.Sdk.XunitException("no input matches " & pattern)
    End Function

    ''' <summary>The event target of the first postback link whose target matches the pattern and whose argument is the given one.</summary>
    Private Shared Function Target(html As String, pattern As String, argument As String) As String
        Dim link = Regex.Match(html, "__doPostBack\(&#39;([^&]*" & pattern & ")&#39;,&#39;" & Regex.Escape(argument) & "&#39;\)")
        Assert.True(link.Success, "no postback link " & pattern)
        Return link.Groups(1).Value
    End Function

    Private Shared Function GridTarget(html As String) As String
        Return Regex.Match(html, "__doPostBack\(&#39;([^&]*GridView1)&#39;").Groups(1).Value
    End Function

    ''' <summary>The index of the grid row that shows the text (the first Edit/Delete link after it).</summary>
    Private Shared Function RowIndex(html As String, text As String) As String
        Dim at = html.IndexOf(text, StringComparison.Ordinal)
        Assert.True(at >= 0, "no row shows " & text)
        Return Regex.Match(html.Substring(at), "GridView1&#39;,&#39;(?:Edit|Delete)\$(\d+)").Groups(1).Value
    End Function
End Class
