''' <summary>
''' The System Settings page. Every setting control's value is kept in one settings file under App_Data,
''' keyed by the control's ID: read when the page opens, written on Save.
''' </summary>
Partial Public Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    Private Const SettingsFile As String = "~/App_Data/SystemSettings.xml"
    Private Const PlaceholderImage As String = "~/images/blank.gif"
    Private storedSettings As Dictionary(Of String, String)

    ''' <summary>
    ''' The compiled page hands each control it builds, with its place in the markup, to the page
    ''' inspector of the development tools. No such inspector runs under this host, so the data is
    ''' not kept. Takes the five values as one array or as loose arguments.
    ''' </summary>
    Protected Sub __PageInspector_SetTraceData(ParamArray traceData As Object())
    End Sub

    ''' <summary>
    ''' The compiled page sets this to Disabled. Mono's System.Web has no such member on Control, so the
    ''' page holds it; with requestValidationMode 2.0 (web.config) Mono validates a request only where a
    ''' page asks for it, and this page does not.
    ''' </summary>
    Public Shadows Property ValidateRequestMode As ValidateRequestMode

    ''' <summary>
    ''' The page's own path, from which its "~/" addresses resolve; the host maps the request to the
    ''' compiled class directly, so no page parser sets it.
    ''' </summary>
    Public Sub New()
        AppRelativeVirtualPath = "~/admin/systemsettings_default.aspx"
    End Sub

    ''' <summary>
    ''' Mono's writer indents nested tags with tabs, and inside a text area the tabs become part of the
    ''' text that is posted back. The page renders without indentation, so each box posts what it showed.
    ''' </summary>
    Protected Overrides Function CreateHtmlTextWriter(tw As IO.TextWriter) As HtmlTextWriter
        Return New HtmlTextWriter(tw, String.Empty)
    End Function

    ''' <summary>The settings as the file holds them (none when there is no file yet).</summary>
    Private ReadOnly Property Stored As Dictionary(Of String, String)
        Get
            If storedSettings Is Nothing Then
                storedSettings = New Dictionary(Of String, String)
                Dim path = MapPath(SettingsFile)
                If IO.File.Exists(path) Then
                    For Each setting In XDocument.Load(path, LoadOptions.PreserveWhitespace).Root.Elements("setting")
                        storedSettings(setting.Attribute("id").Value) = setting.Value
                    Next
                End If
            End If
            Return storedSettings
        End Get
    End Property

    Private Sub Page_Init(sender As Object, e As EventArgs) Handles Me.Init
        For Each specificCulture In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.SpecificCultures)
            LocaleComboBox.Items.Add(New RadComboBoxItem With {.Text = specificCulture.DisplayName, .Value = specificCulture.Name})
        Next
    End Sub

    Private Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not IsPostBack Then
            For Each ctrl In SettingControls(Me)
                Dim value As String = Nothing
                If Stored.TryGetValue(ctrl.ID, value) Then ApplySetting(ctrl, value)
            Next
        End If
    End Sub

    Private Sub Page_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        For Each image In BrandingImages()
            Dim current = image.FileName.Text
            Dim shown = If(current <> "" AndAlso IO.File.Exists(MapPath(current)), current, image.DefaultSrc)
            image.Image.Src = shown
            image.Image.Visible = shown <> ""
        Next
    End Sub

    ''' <summary>Every control with an ID whose value is a setting, in page order.</summary>
    Private Shared Iterator Function SettingControls(parent As Control) As IEnumerable(Of Control)
        For Each ctrl As Control In parent.Controls
            If ctrl.ID IsNot Nothing AndAlso (TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is ListControl OrElse TypeOf ctrl Is CheckBox OrElse
                    TypeOf ctrl Is RadComboBox OrElse TypeOf ctrl Is RadColorPicker OrElse TypeOf ctrl Is RadEditor OrElse TypeOf ctrl Is HtmlTextArea) Then
                Yield ctrl
            End If
            For Each child In SettingControls(ctrl)
                Yield child
            Next
        Next
    End Function

    ''' <summary>A check-box list's value is the positions of its checked items (their values repeat).</summary>
    Private Shared Function SettingValue(ctrl As Control) As String
        Select Case True
            Case TypeOf ctrl Is CheckBoxList
                Dim items = CType(ctrl, CheckBoxList).Items
                Return String.Join(",", Enumerable.Range(0, items.Count).Where(Function(i) items(i).Selected))
            Case TypeOf ctrl Is TextBox : Return CType(ctrl, TextBox).Text
            Case TypeOf ctrl Is ListControl : Return CType(ctrl, ListControl).SelectedValue
            Case TypeOf ctrl Is CheckBox : Return CType(ctrl, CheckBox).Checked.ToString()
            Case TypeOf ctrl Is RadComboBox : Return CType(ctrl, RadComboBox).SelectedValue
            Case TypeOf ctrl Is RadColorPicker : Return Drawing.ColorTranslator.ToHtml(CType(ctrl, RadColorPicker).SelectedColor)
            Case TypeOf ctrl Is RadEditor : Return CType(ctrl, RadEditor).Content
            Case Else : Return CType(ctrl, HtmlTextArea).Value
        End Select
    End Function

    Private Shared Sub ApplySetting(ctrl As Control, value As String)
        Select Case True
            Case TypeOf ctrl Is CheckBoxList
                Dim items = CType(ctrl, CheckBoxList).Items
                Dim positions = value.Split(","c)
                For i = 0 To items.Count - 1
                    items(i).Selected = positions.Contains(i.ToString())
                Next
            Case TypeOf ctrl Is TextBox : CType(ctrl, TextBox).Text = value
            Case TypeOf ctrl Is ListControl
                Dim list = CType(ctrl, ListControl)
                list.ClearSelection()
                Dim item = list.Items.FindByValue(value)
                If item IsNot Nothing Then item.Selected = True
            Case TypeOf ctrl Is CheckBox : CType(ctrl, CheckBox).Checked = (value = Boolean.TrueString)
            Case TypeOf ctrl Is RadComboBox : CType(ctrl, RadComboBox).SelectedValue = value
            Case TypeOf ctrl Is RadColorPicker : CType(ctrl, RadColorPicker).SelectedColor = Drawing.ColorTranslator.FromHtml(value)
            Case TypeOf ctrl Is RadEditor : CType(ctrl, RadEditor).Content = value
            Case Else : CType(ctrl, HtmlTextArea).Value = value
        End Select
    End Sub

    ''' <summary>A password box posts back empty unless the user typed in it: then its stored value stands.</summary>
    Private Function SecretText(box As TextBox) As String
        Dim kept As String = Nothing
        If box.TextMode = TextBoxMode.Password AndAlso box.Text = "" AndAlso Stored.TryGetValue(box.ID, kept) Then Return kept
        Return box.Text
    End Function

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Validate()
        SaveSettings()
    End Sub

    Private Sub SaveCloseButton_Click(sender As Object, e As EventArgs) Handles SaveCloseButton.Click
        If SaveSettings() Then ClientScript.RegisterStartupScript(GetType(admin_systemsettings_default), "close", "window.close();", True)
    End Sub

    ''' <summary>Writes every setting when the page's validators pass; otherwise writes nothing and the
    ''' validation summary lists the validators' messages.</summary>
    Private Function SaveSettings() As Boolean
        If Not IsValid Then
            ValidationSummary1.ShowSummary = True
            Return False
        End If
        For Each image In BrandingImages()
            Dim chosen = image.Upload.TargetFolder & IO.Path.GetFileName(image.FileName.Text)
            If image.Upload.UploadedFiles.Count > 0 Then
                image.FileName.Text = image.Upload.TargetFolder & image.Upload.UploadedFiles(0).FileName
            ElseIf image.Changed.Text = Boolean.TrueString AndAlso image.FileName.Text <> "" AndAlso IO.File.Exists(MapPath(chosen)) Then
                ' The chosen file came with an earlier postback (a Save that a validator refused).
                image.FileName.Text = chosen
            ElseIf Not (image.Changed.Text = Boolean.TrueString AndAlso image.FileName.Text = "") Then
                Dim kept As String = Nothing
                image.FileName.Text = If(Stored.TryGetValue(image.FileName.ID, kept), kept, "")
            End If
            image.Changed.Text = ""
        Next
        Dim settings As New XElement("settings")
        For Each ctrl In SettingControls(Me)
            Dim box = TryCast(ctrl, TextBox)
            Dim value = If(box Is Nothing, SettingValue(ctrl), SecretText(box))
            settings.Add(New XElement("setting", New XAttribute("id", ctrl.ID), value))
        Next
        Dim path = MapPath(SettingsFile)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        settings.Save(path)
        storedSettings = Nothing
        Return True
    End Function

    ''' <summary>The Branding tab's images, each with its upload, the hidden boxes that carry the user's
    ''' choice, and the image shown when none is chosen.</summary>
    Private Function BrandingImages() As (Upload As RadAsyncUpload, FileName As TextBox, Changed As TextBox, Image As HtmlImage, DefaultSrc As String)()
        Return {
            (AsyncUpload1, HiddenTitleLogoFileName, TitleLogoChanged, PasswordstateLogo, PlaceholderImage),
            (AsyncUpload2, HiddenDialogLogoFileName, DialogLogoChanged, DialogLogo, PlaceholderImage),
            (AsyncUpload3, HiddenMobileLogoFileName, MobileLogoChanged, MobileLogo, PlaceholderImage),
            (CType(FindControl("AsyncUpload4"), RadAsyncUpload), HiddenBackgroundFileName, BackgroundImageChanged,
                CType(FindControl("LoginScreenBackground"), HtmlImage), "")}
    End Function

    Private Sub GenerateNewSelfDestructKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewSelfDestructKeyButton.Click
        Dim key(31) As Byte
        Using generator = Security.Cryptography.RandomNumberGenerator.Create()
            generator.GetBytes(key)
        End Using
        SelfDestructEncryptionKey.Text = Convert.ToBase64String(key)
    End Sub

    ''' <summary>Switches a secret's box between hidden and shown; the box keeps its value.</summary>
    Private Sub ToggleVisibility(box As TextBox)
        box.Text = SecretText(box)
        If box.TextMode = TextBoxMode.Password Then
            box.TextMode = TextBoxMode.SingleLine
            box.Attributes.Remove("value")
        Else
            box.TextMode = TextBoxMode.Password
            box.Attributes("value") = box.Text
        End If
    End Sub

    Private Sub ToggleDuoSecretKeyButton_Click(sender As Object, e As ImageClickEventArgs) Handles ToggleDuoSecretKeyButton.Click
        ToggleVisibility(DuoSecretKey)
    End Sub

    Private Sub ToggleYubikeySecretButton_Click(sender As Object, e As ImageClickEventArgs) Handles ToggleYubikeySecretButton.Click
        ToggleVisibility(YubicoSecretKey)
    End Sub

    Private Sub VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles VisibilityButton.Click
        ToggleVisibility(ProxyPassword)
    End Sub

    Private Sub SyslogFormatButton_Click(sender As Object, e As ImageClickEventArgs) Handles SyslogFormatButton.Click
        Try
            SysLogDateExample.Text = Date.Now.ToString(SyslogDateFormat.Text)
        Catch ex As FormatException
            SysLogDateExample.Text = "Invalid date format"
        End Try
    End Sub

    ''' <summary>Sends one test email through the configured SMTP server, from and to the sender address.</summary>
    Private Sub TestButton_Click(sender As Object, e As EventArgs) Handles TestButton.Click
        Dim result As String
        Try
            Using client As New Net.Mail.SmtpClient(EmailServer.Text, Integer.Parse(PortNumber.Text))
                client.EnableSsl = MailTLS.SelectedValue = Boolean.TrueString
                If UseMailboxtoSend.SelectedValue = Boolean.TrueString Then
                    client.Credentials = New Net.NetworkCredential(UserName.Text, SecretText(Password), DomainName.Text)
                End If
                client.Send(MB_SMTPAddress.Text, MB_SMTPAddress.Text, "Test Email", "This is a test email sent from the System Settings page.")
            End Using
            result = "A test email was sent to " & MB_SMTPAddress.Text & "."
        Catch ex As Exception
            result = "The test email could not be sent: " & ex.Message
        End Try
        ClientScript.RegisterStartupScript(GetType(admin_systemsettings_default), "testEmail", "alert(" & HttpUtility.JavaScriptStringEncode(result, True) & ");", True)
    End Sub

End Class
