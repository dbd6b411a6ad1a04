''' <summary>
''' Checks behaviour that Switcher and SwitcherText share by running each assertion once per control
''' type: the colour properties reach the arrow buttons and the state label, and the control's
''' Region follows Radius and the excluded corners. Each control is mounted on a fresh form through
''' UserActions.ShowOn before any assertion.
''' </summary>
Public Class BothControlsTests

    <Fact>
    Public Sub ArrowsAndLabelTakeTheirColours()
        For Each control As UserControl In {New Switcher(), New SwitcherText()}
            ' Typed as Object so the colour properties, which the two classes declare separately,
            ' are set by late binding; this only compiles with Option Strict off.
            Dim settings As Object = control
            settings.ButtonForeColor = Color.Green
            settings.ButtonHoverColor = Color.Red
            settings.ButtonMouseDownColor = Color.Blue
            settings.LabelForeColor = Color.Purple
            Using form = UserActions.ShowOn(control)
                Dim fw = control.Controls("FwButton"), bck = control.Controls("BckButton")
                Assert.Equal(Color.Purple, UserActions.Find(control, "StateLabel").ForeColor)
                ' The enter, down, up, leave sequence checks that each mouse state restores the
                ' one before it: releasing goes back to the hover colour Red, not to Green,
                ' because the pointer is still over the button.
                UserActions.Mouse(fw, "OnMouseEnter")
                Assert.Equal(Color.Red, fw.ForeColor)
                UserActions.Mouse(fw, "OnMouseDown")
                Assert.Equal(Color.Blue, fw.ForeColor)
                UserActions.Mouse(fw, "OnMouseUp")
                Assert.Equal(Color.Red, fw.ForeColor)
                UserActions.Mouse(fw, "OnMouseLeave")
                Assert.Equal(Color.Green, fw.ForeColor)
                ' BckButton was never hovered or pressed, so it still shows the plain fore colour.
                Assert.Equal(Color.Green, bck.ForeColor)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub RegionFollowsRadiusAndExcludedCorners()
        Dim roundedSwitcher As New Switcher() With {.Radius = 5, .ExcludedCornersFromRadius = Switcher.ExCorners.TopLeft}
        Dim roundedSwitcherText As New SwitcherText() With {.Radius = 5, .ExcludedCornersFromRadius = SwitcherText.ExCorners.RightCorners}
        For Each control As UserControl In {roundedSwitcher, roundedSwitcherText}
            Using form = UserActions.ShowOn(control)
                ' The first pass keeps the laid-out width and the second adds 60 pixels, so a
                ' region built only once would fail the second pass.
                For Each extraWidth In {0, 60}
                    control.Width += extraWidth
                    Dim right = control.Width - 1, bottom = control.Height - 1
                    ' Switcher excludes TopLeft, so its square corner is top-left and its rounded
                    ' one top-right; SwitcherText excludes RightCorners, so its square corner is
                    ' bottom-right and its rounded one bottom-left.
                    Dim square = If(control Is roundedSwitcher, New Point(0, 0), New Point(right, bottom))
                    Dim rounded = If(control Is roundedSwitcher, New Point(right, 0), New Point(0, bottom))
                    ' Three pixels in from a corner is inside a radius of 5, outside one of 20.
                    Dim besideRounded = If(control Is roundedSwitcher, New Point(right - 3, 0), New Point(3, bottom))
                    Assert.True(control.Region.IsVisible(square))
                    Assert.False(control.Region.IsVisible(rounded))
                    Assert.True(control.Region.IsVisible(besideRounded))
                Next
            End Using
        Next
    End Sub
End Class
