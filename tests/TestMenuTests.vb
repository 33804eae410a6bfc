Public Class TestMenuTests

    ' Test mode shows the New, Edit and Theme menus; turned on twice, the themes are listed once.
    Public Sub TestModeShowsMenusAndThemesOnce()
        Start()
        Forms.Form1.miTestMode.PerformClick()
        Check(Settings.testMode AndAlso Forms.Form1.ThemeToolStripMenuItem.Visible AndAlso Forms.Form1.NewToolStripMenuItem.Visible AndAlso Forms.Form1.EditToolStripMenuItem.Visible, "menus shown")
        Forms.Form1.miTestMode.PerformClick()
        Check(Not Forms.Form1.ThemeToolStripMenuItem.Visible, "menus hidden")
        Forms.Form1.miTestMode.PerformClick()
        Equal("Default|Light", String.Join("|", Forms.Form1.cbTheme.Items.Cast(Of Object)()))
        Forms.Form1.cbTheme.SelectedIndex = 1
        Equal(ColorTranslator.FromHtml("#F0F0F0"), Forms.Form1.BackColor)
    End Sub

    ' A picked theme recolours the windows and is put back on the next start.
    Public Sub ThemeIsRemembered()
        Start(Nothing, Nothing, Nothing, Sub() Settings.testMode = True)
        Forms.Form1.cbTheme.SelectedIndex = 1
        Equal(1, Settings.lastTheme)
        Equal(ColorTranslator.FromHtml("#0000A0"), Forms.Form1.lblTitle.ForeColor)
        Equal(ColorTranslator.FromHtml("#F0F0F0"), Forms.frmAddGame.BackColor)
        Restart()
        Equal(1, Forms.Form1.cbTheme.SelectedIndex)
        Equal(ColorTranslator.FromHtml("#F0F0F0"), Forms.Form1.BackColor)
    End Sub

    ' Debug mode is in LaunchTests; hiding the menu, and the test button.
    Public Sub HideMenuAndTestButton()
        Start()
        Equal("Just an extra button for testing purposes.", Drive(Sub() Forms.Form1.miTestButton.PerformClick())(0))
        Forms.Form1.txtNick.Text = "Dorravia"
        Dim said = Drive(Sub() Forms.Form1.miTestButton.PerformClick())
        Equal("This window is a design concept, and is completely non-functional.", said(0))
        Check(Forms.Form2.Visible, "the design-concept window is open")

        Forms.Form1.miHideTestMenu.PerformClick()
        Check(Not Settings.testMenu AndAlso Not Forms.Form1.miTestMenu.Visible, "test menu hidden")
    End Sub

End Class
