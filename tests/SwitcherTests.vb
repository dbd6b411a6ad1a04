''' <summary>
''' Drives the Switcher on the Numbers form through its arrow buttons and its Language property. The
''' tests read the label text, the arrows' Enabled state and the tab control's SelectedIndex after
''' each click made through UserActions.ClickOn.
''' </summary>
Public Class SwitcherTests

    <Fact>
    Public Sub ArrowsStepThePagesAndStopAtBothEnds()
        Using form As New Numbers()
            form.Show()
            Dim numbersSwitcher = form.Controls("Switcher1")
            Dim tabs = CType(form.Controls("TabLessTabControl1"), TabLessTabControl)
            Dim label = numbersSwitcher.Controls("StateLabel"), fw = numbersSwitcher.Controls("FwButton"), bck = numbersSwitcher.Controls("BckButton")
            Assert.Equal("Page 1 of 3", label.Text)
            ' On page 1 of 3 back is disabled, and on page 3 forward is, so the arrows stop at
            ' both ends.
            Assert.False(bck.Enabled)

            UserActions.ClickOn(fw)
            Assert.Equal("Page 2 of 3", label.Text)
            ' SelectedIndex counts from 0, while the label counts pages from 1.
            Assert.Equal(1, tabs.SelectedIndex)
            Assert.True(bck.Enabled AndAlso fw.Enabled)

            UserActions.ClickOn(fw)
            Assert.Equal("Page 3 of 3", label.Text)
            Assert.False(fw.Enabled)

            UserActions.ClickOn(bck)
            UserActions.ClickOn(bck)
            Assert.Equal("Page 1 of 3", label.Text)
            Assert.Equal(0, tabs.SelectedIndex)
            Assert.True(fw.Enabled)
            Assert.False(bck.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LanguagePicksTheLabelWording()
        Using form As New Numbers()
            form.Show()
            Dim numbersSwitcher = CType(form.Controls("Switcher1"), Switcher)
            ' Moving to page 2 first makes each wording show both the page number and the count.
            UserActions.ClickOn(numbersSwitcher.Controls("FwButton"))
            Dim wording As New Dictionary(Of Switcher.Lang, String) From {
                {Switcher.Lang.Française, "Page 2 de 3"}, {Switcher.Lang.Español, "Página 2 de 3"},
                {Switcher.Lang.Deutsch, "Seite 2 von 3"}, {Switcher.Lang.Nederlands, "Pagina 2 van 3"},
                {Switcher.Lang.English, "Page 2 of 3"}}
            For Each pair In wording
                ' Setting Language alone must rewrite the label, with no further click.
                numbersSwitcher.Language = pair.Key
                Assert.Equal(pair.Value, numbersSwitcher.Controls("StateLabel").Text)
            Next
        End Using
    End Sub
End Class
