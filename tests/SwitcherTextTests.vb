''' <summary>
''' Checks SwitcherText on the Text form: its strip shows the previous, current and next page names,
''' slides while stepping and comes to rest at bck.Width, and follows a tab control assigned later.
''' Each change of the strip's Left is recorded through LocationChanged so the slide can be seen.
''' </summary>
Public Class SwitcherTextTests

    <Fact>
    Public Sub LabelsShowThePageNamesAndTheStripSlidesBackToRest()
        Using form As New Text()
            form.Show()
            Dim textSwitcher = form.Controls("SwitcherText1")
            Dim strip = textSwitcher.Controls("TableLayoutPanel1"), fw = textSwitcher.Controls("FwButton"), bck = textSwitcher.Controls("BckButton")
            Dim lefts As New List(Of Integer)
            AddHandler strip.LocationChanged, Sub() lefts.Add(strip.Left)
            Dim shown = Function() String.Join("|", {"lArrow", "StateLabel", "rArrow"}.Select(Function(name) UserActions.Find(strip, name).Text))
            ' On the first page the previous-name label is empty.
            Assert.Equal("|TabPage1|TabPage2", shown())

            UserActions.ClickOn(fw)
            Assert.Equal("TabPage1|TabPage2|TabPage3", shown())
            ' Going forward moves the strip left of its rest position at least once before it
            ' settles back at bck.Width; going back moves it right.
            Assert.True(lefts.Min() < bck.Width)
            Assert.Equal(bck.Width, strip.Left)

            UserActions.ClickOn(fw)
            Assert.Equal("TabPage2|TabPage3|", shown())
            Assert.False(fw.Enabled)

            lefts.Clear()
            UserActions.ClickOn(bck)
            Assert.Equal("TabPage1|TabPage2|TabPage3", shown())
            Assert.True(lefts.Max() > bck.Width)
            Assert.Equal(bck.Width, strip.Left)

            Dim later As New TabLessTabControl()
            later.TabPages.AddRange({New TabPage("First"), New TabPage("Last")})
            later.SelectedIndex = 1
            ' Assigning another tab control must refresh the names and the arrows at once, here
            ' from its selected index 1 of two pages.
            CType(textSwitcher, SwitcherText).TabLessTabControl = later
            Assert.Equal("First|Last|", shown())
            Assert.True(bck.Enabled)
            Assert.False(fw.Enabled)
        End Using
    End Sub
End Class
