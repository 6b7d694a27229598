Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

' Runs against the site that test.sh starts; BILLING_URL names it.
Public Class BillingPageTests
    ''' <summary>
    ''' One client is shared by every test, and each request path is relative to its base address,
    ''' which comes from BILLING_URL or falls back to the local port; a base without a trailing
    ''' slash would drop its last path segment when paths are combined.
    ''' </summary>
    Private Shared ReadOnly Client As New HttpClient With {
        .BaseAddress = New Uri(If(Environment.GetEnvironmentVariable("BILLING_URL"), "http://127.0.0.1:8080/"))}

    ''' <summary>
    ''' The three query values here are the ones the first test expects to find in the form's
    ''' action, the bill-mode label and the script.
    ''' </summary>
    Private Const PagePath As String = "Billing/Billing.aspx?from=op&ptno=P123&module=NS"

    Private Shared Function Field(html As String, name As String) As String
        ' The pattern only matches when the value attribute directly follows the id; with no match
        ' it returns an empty string. HtmlDecode undoes the entity encoding so the value can be
        ' posted back unchanged.
        Return WebUtility.HtmlDecode(Regex.Match(html, "id=""" & name & """ value=""([^""]*)""").Groups(1).Value)
    End Function

    <Fact>
    Public Sub GetRendersTheFormAndTheQueryValues()
        Dim response = Client.GetAsync(PagePath).Result
        Dim html = response.Content.ReadAsStringAsync().Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Assert.StartsWith("<html><head><script type=""text/javascript"">", html)
        Assert.EndsWith("</body>" & vbCrLf & "</html>", html)
        ' The ampersands of the query come back as &amp; inside the action attribute.
        Assert.Matches("<form method=""post"" action=""Billing.aspx\?from=op&amp;ptno=P123&amp;module=NS"" id=""form1"">", html)
        Assert.Matches("id=""lblBillMode"">\s*OP</label>", html)
        Assert.Contains("<input name=""hidTaxReqd"" id=""hidTaxReqd"" type=""hidden"" value=""Y"" />", html)
        Assert.Contains("<input name=""hdnDiscRound"" id=""hdnDiscRound"" type=""hidden"" value=""01"" />", html)
        Assert.Matches("<div id=""Title""[^>]*>\s*Lab and General Billing\s*</div>", html)
        Assert.Contains("<select name=""ddlBill""", html)
        Assert.Contains("ptno = 'P123", html)
        Assert.Contains("""&ptno="" + 'P123'", html)
        ' A quote in a query value stays inside the script's string literal.
        Dim quoted = Client.GetStringAsync("Billing/Billing.aspx?from=op&docname=D%27Souza").Result
        Assert.Contains("""&docname="" + 'D\u0027Souza'", quoted)
    End Sub

    <Fact>
    Public Sub PostbackKeepsTheEnteredValue()
        Dim html = Client.GetStringAsync(PagePath).Result
        ' The view state and event validation from the GET let the server accept the post, and
        ' naming ddlBill as the event target makes it a postback raised by that dropdown.
        Dim form As New FormUrlEncodedContent(New Dictionary(Of String, String) From {
            {"__VIEWSTATE", Field(html, "__VIEWSTATE")},
            {"__EVENTVALIDATION", Field(html, "__EVENTVALIDATION")},
            {"__EVENTTARGET", "ddlBill"},
            {"__EVENTARGUMENT", ""},
            {"txtPatientID", "PX77"}})
        Dim response = Client.PostAsync(PagePath, form).Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Assert.Matches("name=""txtPatientID""[^>]* value=""PX77""", response.Content.ReadAsStringAsync().Result)
    End Sub

    <Fact>
    Public Sub MarkupInTheQueryIsRefusedAndTheNextRequestIsServed()
        Dim response = Client.GetAsync("Billing/Billing.aspx?ptno=%3Cscript%3Ex%3C/script%3E").Result
        Assert.Equal(HttpStatusCode.InternalServerError, response.StatusCode)
        Assert.Contains("HttpRequestValidationException", response.Content.ReadAsStringAsync().Result)
        Assert.Equal(HttpStatusCode.OK, Client.GetAsync("Billing/Billing.aspx").Result.StatusCode)
    End Sub

    <Fact>
    Public Sub CommonMastersPageRendersInsideTheMasterForm()
        Dim response = Client.GetAsync("common_masters/billing.aspx").Result
        Dim html = response.Content.ReadAsStringAsync().Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        ' If the master form tag is absent, IndexOf gives -1 and Substring throws, which fails the
        ' test.
        Dim form = html.Substring(html.IndexOf("<form method=""post"" action=""billing.aspx"" id=""ctl00_form1"">"))
        Assert.Matches("id=""ctl00_ContentPlaceHolder1_lblDoctorSetting""[^>]*>F2 -> Procedure Wise Doctor Selection</span>", form)
        Assert.Matches("value=""Search \[Alt\+R\]"" id=""ctl00_ContentPlaceHolder1_btnSearchPatient""", form)
        Assert.Matches("<textarea [^>]*id=""ctl00_ContentPlaceHolder1_txtProcremark""", form)
    End Sub
End Class
