' Reads theme definitions from a text resource into an array of Theme records and lists their
' names in cbTheme. Choosing a theme applies its colors to Form1 and the other forms. The resource
' is read line by line as KEY=value pairs: a THEMENAME line starts a new record, and the keys
' after it fill that record. changeTheme converts the color strings with ColorTranslator.FromHtml,
' applies them and saves the chosen index. changeThemeAdv extends the same colors to menu items
' and the theme combo.
Imports System.IO

Module mdlThemes

    ''' <summary>
    ''' Colors are kept as text and converted only when applied, so an unreadable value fails only
    ''' at that point.
    ''' </summary>
    Public Structure Theme
        Dim themeName As String
        Dim text As String
        Dim titleText As String
        Dim background As String
        Dim buttonBackground As String
    End Structure

    ''' <summary>
    ''' Each array index matches the cbTheme item at the same index, and changeTheme depends on
    ''' this.
    ''' </summary>
    Public Themes() As Theme


    Public Sub loadThemes()

        Dim line As String

        ' Emptied first so a reload does not append to the old array and list.
        Array.Resize(Themes, 0)
        Form1.cbTheme.Items.Clear()

        Dim reader As New StringReader(My.Resources.Themes)

        ' Index of the record being filled. It stays -1 until the first THEMENAME line, so color
        ' keys must follow a THEMENAME.
        Dim i As Integer = -1

        While reader.Peek <> -1

            line = reader.ReadLine
            ' For example, "text=#FFFFFF" gives ["text", "#FFFFFF"], and the upper-cased key
            ' matches "TEXT", so keys ignore case. Text after a second '=' is dropped, and lines
            ' with other keys are skipped.
            Dim split() As String = line.Split("="c)

            Select Case split(0).ToUpper
                Case "THEMENAME"
                    ' Grows by one for each theme, so the array length is always i + 1.
                    Array.Resize(Themes, Themes.Length + 1)
                    i += 1
                    Themes(i).themeName = split(1)
                Case "TEXT"
                    Themes(i).text = split(1)
                Case "TITLETEXT"
                    Themes(i).titleText = split(1)
                Case "BACKGROUND"
                    Themes(i).background = split(1)
                Case "BUTTONBACKGROUND"
                    Themes(i).buttonBackground = split(1)
            End Select

        End While

        ' With no THEMENAME lines, i is -1 and the array ends up empty.
        Array.Resize(Themes, i + 1)

        reader.Close()

        ' Names are added in array order, keeping combo and array indices aligned.
        For t = 0 To i
            Form1.cbTheme.Items.Add(Themes(t).themeName)
        Next
        ' Selecting the saved theme applies it through changeTheme.
        Form1.cbTheme.SelectedIndex = My.Settings.lastTheme

    End Sub

    Public Sub changeTheme()
        ' Take colors of theme from array and commit to elements

        If My.Settings.testMode Then
            ' Needs a valid selection, because index -1 would fail here.
            Dim currentTheme As Theme = Themes(Form1.cbTheme.SelectedIndex)

            ' Forecolor
            Form1.lblVersion.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
            ' Uses the default form instances, so colors are set even on forms that are not
            ' currently shown.
            frmNewProfile.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
            frmAddGame.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
            frmConfig.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
            frmNewIRCProfile.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
            frmConfig.gbAdvGfx.ForeColor = ColorTranslator.FromHtml(currentTheme.text)

            ' Title text
            Form1.lblTitle.ForeColor = ColorTranslator.FromHtml(currentTheme.titleText)

            ' Backcolor
            Form1.BackColor = ColorTranslator.FromHtml(currentTheme.background)
            frmNewProfile.BackColor = ColorTranslator.FromHtml(currentTheme.background)
            frmAddGame.BackColor = ColorTranslator.FromHtml(currentTheme.background)
            frmConfig.BackColor = ColorTranslator.FromHtml(currentTheme.background)
            frmNewIRCProfile.BackColor = ColorTranslator.FromHtml(currentTheme.background)
            frmConfig.gbAdvGfx.BackColor = ColorTranslator.FromHtml(currentTheme.background)

            ' Button backcolor
            Form1.btnConnect.BackColor = ColorTranslator.FromHtml(currentTheme.buttonBackground)
            Form1.btnLaunchSP.BackColor = ColorTranslator.FromHtml(currentTheme.buttonBackground)
            frmNewProfile.btnAddGame.BackColor = ColorTranslator.FromHtml(currentTheme.buttonBackground)
            frmNewProfile.btnSave.BackColor = ColorTranslator.FromHtml(currentTheme.buttonBackground)
            frmAddGame.btnLocate.BackColor = ColorTranslator.FromHtml(currentTheme.buttonBackground)
            frmAddGame.btnSave.BackColor = ColorTranslator.FromHtml(currentTheme.buttonBackground)
            frmConfig.btnOK.BackColor = ColorTranslator.FromHtml(currentTheme.buttonBackground)
            frmConfig.btnApply.BackColor = ColorTranslator.FromHtml(currentTheme.buttonBackground)
            frmConfig.btnCancel.BackColor = ColorTranslator.FromHtml(currentTheme.buttonBackground)

            If My.Settings.testMode Then changeThemeAdv()

            ' Saved only after every color has been applied. If a conversion throws, the index is
            ' not stored.
            My.Settings.lastTheme = Form1.cbTheme.SelectedIndex

        End If

    End Sub

    ''' <summary>
    ''' Looks up the same combo index as changeTheme and colors Form1's own foreground, several menu
    ''' items and the theme combo.
    ''' </summary>
    Public Sub changeThemeAdv()

        Dim currentTheme As Theme = Themes(Form1.cbTheme.SelectedIndex)

        Form1.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
        Form1.miClose1.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
        Form1.miClose2.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
        Form1.miExit.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
        Form1.cbTheme.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
        Form1.miAbout.ForeColor = ColorTranslator.FromHtml(currentTheme.text)
        Form1.miReport.ForeColor = ColorTranslator.FromHtml(currentTheme.text)

        Form1.miClose1.BackColor = ColorTranslator.FromHtml(currentTheme.background)
        Form1.miClose2.BackColor = ColorTranslator.FromHtml(currentTheme.background)
        Form1.miExit.BackColor = ColorTranslator.FromHtml(currentTheme.background)
        Form1.cbTheme.BackColor = ColorTranslator.FromHtml(currentTheme.background)
        Form1.miAbout.BackColor = ColorTranslator.FromHtml(currentTheme.background)
        Form1.miReport.BackColor = ColorTranslator.FromHtml(currentTheme.background)

    End Sub

End Module
