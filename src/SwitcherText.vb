''' <summary>
''' A user control that steps a TabLessTabControl one page back or forward through two clickable
''' labels, showing the selected page's text in a centre label and the neighbouring pages' texts in
''' side labels. A click changes SelectedIndex, sets the button Enabled flags and DispWorker, may
''' slide the label strip sideways, then calls AdjustStateLabel to refresh the texts and moves the
''' strip back. The colour and border setters store their value in a field and copy it straight onto
''' the child controls; the hover and press handlers recolour the buttons from those fields. The
''' control's Region is rebuilt through Shape.RoundedRegion on every resize and whenever Radius or
''' the corner choice changes.
''' </summary>
Public Class SwitcherText

    ''' <summary>
    ''' A fresh instance exists until the TabLessTabControl property replaces it, so the handlers
    ''' have a control to read even when no other one was assigned.
    ''' </summary>
    Private TabLessTabControl_ As New TabLessTabControl
    ''' <summary>
    ''' Backing fields for the colour properties; only the setters copy a value onto BckButton,
    ''' FwButton or the label panel.
    ''' </summary>
    Dim ButtBack As Color = Color.White
    Dim ButtFore As Color = Color.Black
    Dim LBLBack As Color = Color.White
    Dim LBLFore As Color = Color.Black

    ''' <summary>
    ''' Used on MouseEnter and restored on MouseUp, while ButMD is used only while a button is
    ''' pressed.
    ''' </summary>
    Dim ButtonHover_ As Color = Color.Gray
    Dim ButMD As Color = Color.DimGray

    ''' <summary>
    ''' AdjustRadius maps each value to Shape.Corner flags: the paired members combine two flags
    ''' with Or, All combines four, and None maps to Shape.Corner.None.
    ''' </summary>
    Enum ExCorners
        None
        TopLeft
        TopRight
        BottomLeft
        BottomRight
        TopCorners
        BottomCorners
        LeftCorners
        RightCorners
        All
    End Enum
    Dim ExC As ExCorners
    ''' <summary>
    ''' Default radius handed to Shape.RoundedRegion until Radius is set.
    ''' </summary>
    Dim Rad As Integer = 20
    Enum Lang
        English
        Française
        Español
        Deutsch
        Nederlands
    End Enum

    Dim Langu As Lang = Lang.English
    Dim LabelBorder_ As BorderStyle = BorderStyle.FixedSingle

    Dim OtherLabelsForeColor_ As Color = Color.Gray

    Public Property ButtonMouseDownColor() As Color
        Get
            Return ButMD
        End Get
        Set(ByVal value As Color)
            ButMD = value
        End Set
    End Property

    Public Property ButtonHoverColor() As Color
        Get
            Return ButtonHover_
        End Get
        Set(ByVal value As Color)
            ButtonHover_ = value
        End Set
    End Property

    Public Property ButtonBackColor() As Color
        Get
            Return ButtBack
        End Get
        Set(ByVal value As Color)
            ButtBack = value
            ' Both arrow buttons always share one back colour.
            BckButton.BackColor = value
            FwButton.BackColor = value
        End Set
    End Property


    Public Property ButtonForeColor() As Color
        Get
            Return ButtFore
        End Get
        Set(ByVal value As Color)
            ButtFore = value
            BckButton.ForeColor = value
            FwButton.ForeColor = value
        End Set
    End Property

    Public Property LabelBackColor() As Color
        Get
            Return LBLBack
        End Get
        Set(ByVal value As Color)
            LBLBack = value
            ' The background goes on the panel that holds all three labels, which is the strip the
            ' click animation slides.
            TableLayoutPanel1.BackColor = value
        End Set
    End Property


    Public Property LabelForeColor() As Color
        Get
            Return LBLFore
        End Get
        Set(ByVal value As Color)
            LBLFore = value
            ' Only the centre label takes this colour; the side labels follow
            ' OtherLabelsForeColor.
            StateLabel.ForeColor = value
        End Set
    End Property


    Public Property Language() As Lang
        Get
            Return Langu
        End Get
        Set(ByVal value As Lang)
            Langu = value
            AdjustStateLabel()
        End Set
    End Property

    Public Property LabelBorder() As BorderStyle
        Get
            Return LabelBorder_
        End Get
        Set(ByVal value As BorderStyle)
            LabelBorder_ = value
            TableLayoutPanel1.BorderStyle = value
        End Set
    End Property

    Public Property OtherLabelsForeColor() As Color
        Get
            Return OtherLabelsForeColor_
        End Get
        Set(ByVal value As Color)
            OtherLabelsForeColor_ = value
            rArrow.ForeColor = value
            lArrow.ForeColor = value
        End Set
    End Property



    ''' <summary>
    ''' Fills the labels once at load; after that only clicks and the TabLessTabControl setter
    ''' refresh them.
    ''' </summary>
    Private Sub SwitcherText_Load() Handles Me.Load
        AdjustStateLabel()
    End Sub

    Public Property TabLessTabControl() As TabLessTabControl
        Get
            Return TabLessTabControl_
        End Get
        Set(ByVal value As TabLessTabControl)
            ' The labels and button states follow the new control at once.
            TabLessTabControl_ = value
            AdjustStateLabel()
            ' Forces a repaint so the new texts and enabled states show without waiting for
            ' another paint.
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Fills the centre label with the current page name and the side labels with the neighbour
    ''' names. It first sets DispWorker and the button Enabled flags from the selected page, and
    ''' those flags tell whether a neighbour exists. Any exception is swallowed and leaves the
    ''' labels partly updated.
    ''' </summary>
    Sub AdjustStateLabel()
        ' With no pages there is nothing to show, so every label and button keeps its old state.
        If Not TabLessTabControl_.TabCount = 0 Then
            ' DispWorker is one-based, so SelectedIndex 2 gives 3.
            DispWorker = TabLessTabControl_.SelectedIndex + 1
            BckButton.Enabled = TabLessTabControl_.SelectedIndex > 0
            ' With 4 pages, index 0 disables back and enables forward, and index 3 enables back
            ' and disables forward.
            FwButton.Enabled = TabLessTabControl_.SelectedIndex < TabLessTabControl_.TabCount - 1
            Try
                StateLabel.Text = TabLessTabControl_.SelectedTab.Text

                If BckButton.Enabled = False Then
                    lArrow.Text = ""
                Else
                    ' The neighbour's name is read from its page, so the selection never moves.
                    lArrow.Text = TabLessTabControl_.TabPages(TabLessTabControl_.SelectedIndex - 1).Text
                End If
                If FwButton.Enabled = False Then
                    rArrow.Text = ""
                Else
                    rArrow.Text = TabLessTabControl_.TabPages(TabLessTabControl_.SelectedIndex + 1).Text
                End If

            Catch ex As Exception

            End Try
        End If
    End Sub


    ''' <summary>
    ''' One-based number of the selected page, kept in step by both click handlers and
    ''' AdjustStateLabel.
    ''' </summary>
    Public DispWorker As Integer = 1
    Private Sub BckBtnClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BckButton.Click

        ' A disabled label raises no Click, and the back button is disabled at index 0, so the
        ' index cannot drop below 0 from here.
        TabLessTabControl_.SelectedIndex -= 1
        DispWorker = TabLessTabControl_.SelectedIndex + 1

        If TabLessTabControl_.SelectedIndex = 0 Then
            BckButton.Enabled = False

        Else

            BckButton.Enabled = True


        End If
        FwButton.Enabled = True

        If EnAni Then
            ' Slides the strip right one pixel per step from its resting Left; with a back width
            ' of 30 and a label width of 100, Left runs 30 to 130, 101 steps. Each step sleeps on
            ' the UI thread, so the control blocks input until the loop ends.
            For x = BckButton.Width To BckButton.Width + StateLabel.Width

                TableLayoutPanel1.Left = x

                ' Needed because the loop holds the UI thread: without a synchronous repaint, only
                ' the final position would ever be drawn.
                Refresh()

                Threading.Thread.Sleep(1)
            Next x
        End If
        ' The labels are updated while the strip is still shifted, then it snaps back to its
        ' resting Left, the back button's width.
        AdjustStateLabel()
        TableLayoutPanel1.Left = BckButton.Width
    End Sub

    Private Sub FwBtnClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FwButton.Click

        ' Mirrors the back click; disabling forward on the last page keeps the index below
        ' TabCount.
        TabLessTabControl_.SelectedIndex += 1

        DispWorker = TabLessTabControl_.SelectedIndex + 1
        If TabLessTabControl_.SelectedIndex = TabLessTabControl_.TabCount - 1 Then
            FwButton.Enabled = False

        Else
            FwButton.Enabled = True
        End If
        BckButton.Enabled = True

        If EnAni Then
            ' Step -1 is required here, because a For loop whose start is above its end runs zero
            ' times with the default step of 1.
            For x = BckButton.Width To BckButton.Width - StateLabel.Width Step -1

                TableLayoutPanel1.Left = x

                Refresh()

                Threading.Thread.Sleep(1)

            Next x
        End If

        AdjustStateLabel()
        TableLayoutPanel1.Left = BckButton.Width
    End Sub

    Dim EnAni As Boolean = True
    Public Property EnableAnimation() As Boolean
        Get
            Return EnAni
        End Get
        Set(ByVal value As Boolean)
            EnAni = value
        End Set
    End Property

    Private Sub ButtonHov(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FwButton.MouseEnter, BckButton.MouseEnter
        ' One handler serves both buttons, so the sender cast picks which label to recolour.
        CType(sender, Label).ForeColor = ButtonHover_

    End Sub

    Private Sub ButtonMD(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FwButton.MouseDown, BckButton.MouseDown
        CType(sender, Label).ForeColor = ButMD
    End Sub

    Private Sub ButL() Handles FwButton.MouseLeave, BckButton.MouseLeave
        ' Both buttons are reset because they share a single fore colour, whichever one the
        ' pointer leaves.
        BckButton.ForeColor = ButtFore
        FwButton.ForeColor = ButtFore

    End Sub


    Private Sub ButUp(sender As Object, e As System.EventArgs) Handles FwButton.MouseUp, BckButton.MouseUp
        ' On release the pointer is still over the button, so it goes back to the hover colour
        ' instead of the normal one.
        CType(sender, Label).ForeColor = ButtonHover_
    End Sub

    Public Property Radius() As Integer
        Get
            Return Rad
        End Get
        Set(ByVal value As Integer)
            Rad = value
            ' Rebuilds the Region at once so the new radius shows without waiting for a resize.
            AdjustRadius()
        End Set
    End Property

    Public Property ExcludedCornersFromRadius As ExCorners
        Get
            Return ExC
        End Get
        Set(ByVal value As ExCorners)
            ExC = value
            AdjustRadius()
        End Set
    End Property

    ''' <summary>
    ''' Handling Resize makes the Region follow the new ClientRectangle each time the size changes.
    ''' </summary>
    Private Sub AdjustRadius() Handles Me.Resize
        If ExC = ExCorners.None Then
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.None)

        ElseIf ExC = ExCorners.TopLeft Then
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopLeft)

        ElseIf ExC = ExCorners.TopRight Then
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopRight)

        ElseIf ExC = ExCorners.BottomLeft Then
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.BottomLeft)

        ElseIf ExC = ExCorners.BottomRight Then
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.BottomRight)

        ElseIf ExC = ExCorners.TopCorners Then
            ' Paired members combine their two Shape.Corner flags with Or into one argument.
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopLeft Or Shape.Corner.TopRight)
        ElseIf ExC = ExCorners.BottomCorners Then
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.BottomRight Or Shape.Corner.BottomLeft)
        ElseIf ExC = ExCorners.LeftCorners Then
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopLeft Or Shape.Corner.BottomLeft)
        ElseIf ExC = ExCorners.RightCorners Then
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopRight Or Shape.Corner.BottomRight)
        ElseIf ExC = ExCorners.All Then
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopLeft Or Shape.Corner.TopRight Or Shape.Corner.BottomRight Or Shape.Corner.BottomLeft)

        Else
            ' A value outside the named members falls back to the same result as None.
            Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.None)
        End If
    End Sub

End Class
