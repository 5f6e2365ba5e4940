''' <summary>
''' Tests drive the running add-template page over HTTP through one shared site fixture, since every
''' test in the "site" collection gets the same server. One test renders the page and checks which
''' controls sit inside the CustomizeFieldsPage div and in what order. Two tests post the form back
''' and read the ticked boxes, typed labels and chosen field types out of the returned HTML. The
''' last reads the newest trace record.
''' </summary>
<Collection("site")>
Public Class PageTests
    Private ReadOnly site As SiteFixture

    Public Sub New(ByVal site As SiteFixture)
        Me.site = site
    End Sub

    Private Shared Function Ticked(ByVal page As String, ByVal id As String) As Boolean
        ' The pattern needs the id to be followed directly by type="checkbox", so it depends on
        ' the order in which attributes are rendered.
        Return Regex.IsMatch(page, "<input id=""" & id & """ type=""checkbox""[^>]*checked=""checked""")
    End Function

    Private Shared Function Chosen(ByVal page As String, ByVal id As String) As String
        ' The lazy match stops at the first selected option after this select's opening tag. That
        ' is the value RadComboBox.Render marks from SelectedValue.
        Return Regex.Match(page, "<select id=""" & id & """[\s\S]*?<option selected=""selected"" value=""([^""]*)""").Groups(1).Value
    End Function

    <Fact>
    Public Sub OpenThePageShowsEveryFieldControlInOrder()
        ' The expected order is the view div, then HintImage, then three boxes for each of nine
        ' standard fields, then Image18, then ten parts for each of the generic fields 1 to 10.
        ' That makes 2 + 27 + 1 + 100 = 130 ids.
        Dim expected As New List(Of String) From {"CustomizeFieldsPage", "HintImage"}
        For Each field In {"Title", "UserName", "Description", "AccountType", "URL", "Password", "PasswordStrength", "ExpiryDate", "Notes"}
            expected.AddRange({field & "CheckBox", field & "RequiredCheckBox", field & "HideColumnCheckBox"})
        Next
        expected.Add("Image18")
        For n = 1 To 10
            For Each part In {"GenericField{0}CheckBox", "GenericField{0}Label", "GenericField{0}Textbox", "GenericField{0}RequiredCheckBox", "GenericField{0}EncryptCheckBox", "GenericField{0}HideColumnCheckBox", "GenField{0}FieldType", "PasswordField{0}Settings", "SelectField{0}Settings", "RadioField{0}Settings"}
                expected.Add(String.Format(part, n))
            Next
        Next

        Dim page = site.GetPage()
        Dim view = page.Substring(page.IndexOf("<div id=""CustomizeFieldsPage"""))
        ' Ids starting with "__" are dropped so that hidden fields such as view state are not
        ' counted.
        Dim ids = Regex.Matches(view, "<(?:input|label|img|select|div) [^>]*?\bid=""([^""]+)""").Select(Function(m) m.Groups(1).Value).Where(Function(id) Not id.StartsWith("__"))
        Assert.Equal(expected, ids)
        Assert.Contains("<form method=""post"" action=""add.aspx"" id=""form1"">", page)
        For Each image As Match In Regex.Matches(view, "<img id=""[^""]+"" src=""([^""]+)""")
            ' Each src is resolved against the page URL, so a relative src like "a.png" is
            ' requested from /passwords/templates/a.png.
            Assert.Equal(HttpStatusCode.OK, site.Client.GetAsync(New Uri(New Uri(SiteFixture.Site & SiteFixture.PagePath), image.Groups(1).Value)).Result.StatusCode)
        Next
    End Sub

    <Fact>
    Public Sub PostingTheViewBackKeepsTheChoices()
        Dim answer = site.PostBack(site.GetPage(), New Dictionary(Of String, String) From {
            {"TitleCheckBox", "on"}, {"NotesHideColumnCheckBox", "on"}, {"GenericField3CheckBox", "on"},
            {"GenericField3Textbox", "PIN code"}, {"GenField3FieldType", "password"},
            {"GenericField10EncryptCheckBox", "on"}, {"GenericField10Textbox", "Colour"}, {"GenField10FieldType", "radio"}})
        Dim page = answer.Content.ReadAsStringAsync().Result

        Assert.Equal(HttpStatusCode.OK, answer.StatusCode)
        For Each box In {"TitleCheckBox", "NotesHideColumnCheckBox", "GenericField3CheckBox", "GenericField10EncryptCheckBox"}
            Assert.True(Ticked(page, box), box)
        Next
        ' Exactly four checked attributes means that no box other than the four posted ones came
        ' back ticked.
        Assert.Equal(4, Regex.Matches(page, "checked=""checked""").Count)
        Assert.Contains("value=""PIN code"" name=""GenericField3Textbox""", page)
        Assert.Contains("value=""Colour"" name=""GenericField10Textbox""", page)
        Assert.Equal("password", Chosen(page, "GenField3FieldType"))
        Assert.Equal("radio", Chosen(page, "GenField10FieldType"))
        ' GenField1FieldType is absent from the post, so LoadPostData keeps its unset choice, and
        ' that reads as the first item's value.
        Assert.Equal("text", Chosen(page, "GenField1FieldType"))
    End Sub

    <Fact>
    Public Sub PostingAnUnknownFieldTypeKeepsTheEarlierChoice()
        ' The first post sets GenField5FieldType to "select" in view state, and the second post is
        ' built from that returned page.
        Dim first = site.PostBack(site.GetPage(), New Dictionary(Of String, String) From {{"GenField5FieldType", "select"}}).Content.ReadAsStringAsync().Result
        ' "date" is expected to match no item's value, so LoadPostData returns False and the
        ' earlier choice stays. GenField6 changes normally in the same post.
        Dim answer = site.PostBack(first, New Dictionary(Of String, String) From {{"GenField5FieldType", "date"}, {"GenField6FieldType", "radio"}})
        Dim page = answer.Content.ReadAsStringAsync().Result

        Assert.Equal(HttpStatusCode.OK, answer.StatusCode)
        Assert.Equal("select", Chosen(page, "GenField5FieldType"))
        Assert.Equal("radio", Chosen(page, "GenField6FieldType"))
    End Sub

    <Fact>
    Public Sub TheTraceShowsWhatThePageInspectorIsHanded()
        site.GetPage()
        Dim list = site.Client.GetStringAsync("/trace.axd").Result
        ' The largest trace id is taken to be the newest request, the GET made just above.
        Dim newest = Regex.Matches(list, "Trace\.axd\?id=(\d+)").Select(Function(m) CInt(m.Groups(1).Value)).Max()
        ' Non-breaking spaces are turned into plain spaces so that the Contains check below can
        ' match the text.
        Dim record = WebUtility.HtmlDecode(site.Client.GetStringAsync("/trace.axd?id=" & newest).Result).Replace(ChrW(160), " ")

        Assert.Contains(SiteFixture.PagePath, record)
        Assert.Contains("CustomizeFieldsPage (Telerik.Web.UI.RadPageView) with 259 children; Nothing, 93530, 66917, False", record)
    End Sub
End Class
