''' <summary>
''' Pages through a TabLessTabControl with back and forward labels and a label that reads "page X of
''' Y" in the chosen language. AdjustStateLabel is the single place that turns the control's
''' SelectedIndex and TabCount into DispWorker, the label text and both buttons' Enabled states, and
''' it runs on Load, on each click and whenever Language or the paged control changes. Colour
''' properties store their value in a field and, for back and fore colours, push it straight to the
''' child labels, while the mouse handlers swap ForeColor between those stored colours. The
''' control's Region is rebuilt through Shape.RoundedRegion on every Resize and whenever Radius or
''' ExcludedCornersFromRadius is set.
''' </summary>
Public NotInheritable Class Switcher


    'Register TabControl
    Private TabLessTabControl_ As New TabLessTabControl

    'Variables
    Private ButtBack As Color = Color.White
    Private ButtFore As Color = Color.Black
    Private LBLBack As Color = Color.White
    Private LBLFore As Color = Color.Black
    Private ButtonHover_ As Color = Color.Gray
    Private ButMD As Color = Color.DimGray
    Private ExC As ExCorners = ExCorners.None
    Private Rad As Integer = 20
    Private Langu As Lang = Lang.English
    Private LabelBorder_ As BorderStyle = BorderStyle.FixedSingle



    'Buttons
    Private Sub ButtonHov(ByVal sender As Object, ByVal e As EventArgs) Handles FwButton.MouseEnter, BckButton.MouseEnter
        ' The cast requires both buttons to be Labels; a sender of any other type would throw
        ' InvalidCastException.
        CType(sender, Label).ForeColor = ButtonHover_
    End Sub
    Private Sub ButtonMD(ByVal sender As Object, ByVal e As MouseEventArgs) Handles FwButton.MouseDown, BckButton.MouseDown
        CType(sender, Label).ForeColor = ButMD
    End Sub

    ''' <summary>
    ''' Leave resets both buttons rather than just the sender, restoring the stored ButtFore.
    ''' </summary>
    Private Sub ButL() Handles BckButton.MouseLeave, FwButton.MouseLeave
        BckButton.ForeColor = ButtFore
        FwButton.ForeColor = ButtFore
    End Sub
    Private Sub ButUp(ByVal sender As Object, ByVal e As EventArgs) Handles BckButton.MouseUp, FwButton.MouseUp
        ' On MouseUp the pointer is still over the button, so it goes back to the hover colour,
        ' not ButtFore.
        CType(sender, Label).ForeColor = ButtonHover_
    End Sub

    Public Property Radius() As Integer
        Get
            Return Rad
        End Get
        Set(value As Integer)
            Rad = value
            ' Setting the radius rebuilds Region at once instead of waiting for the next Resize.
            AdjustRadius()
        End Set
    End Property
    ''' <summary>
    ''' Each member maps to one Shape.Corner value or an Or of several in AdjustRadius.
    ''' </summary>
    Public Enum ExCorners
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
    Public Property ExcludedCornersFromRadius() As ExCorners
        Get
            Return ExC
        End Get
        Set(value As ExCorners)
            ExC = value
            AdjustRadius()
        End Set
    End Property

    ''' <summary>
    ''' Runs on every Resize and whenever Radius or ExcludedCornersFromRadius changes.
    ''' </summary>
    Private Sub AdjustRadius() Handles MyBase.Resize
        ' Region is built from the current ClientRectangle, which is why it must be recomputed on
        ' Resize; TopCorners, for example, passes TopLeft Or TopRight.
        If ExC = ExCorners.None Then
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.None)
        ElseIf ExC = ExCorners.TopLeft Then
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopLeft)
        ElseIf ExC = ExCorners.TopRight Then
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopRight)
        ElseIf ExC = ExCorners.BottomLeft Then
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.BottomLeft)
        ElseIf ExC = ExCorners.BottomRight Then
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.BottomRight)
        ElseIf ExC = ExCorners.TopCorners Then
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopLeft Or Shape.Corner.TopRight)
        ElseIf ExC = ExCorners.BottomCorners Then
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.BottomRight Or Shape.Corner.BottomLeft)
        ElseIf ExC = ExCorners.LeftCorners Then
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopLeft Or Shape.Corner.BottomLeft)
        ElseIf ExC = ExCorners.RightCorners Then
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopRight Or Shape.Corner.BottomRight)
        ElseIf ExC = ExCorners.All Then
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.TopLeft Or Shape.Corner.TopRight Or Shape.Corner.BottomRight Or Shape.Corner.BottomLeft)
        Else
            Me.Region = Shape.RoundedRegion(ClientRectangle, Rad, Shape.Corner.None)
        End If
    End Sub

    Public Property ButtonMouseDownColor() As Color
        Get
            Return ButMD
        End Get
        Set(value As Color)
            ' Only stored here; the new colour appears on the next MouseDown.
            ButMD = value
        End Set
    End Property

    Public Property ButtonHoverColor() As Color
        Get
            Return ButtonHover_
        End Get
        Set(value As Color)
            ' Only stored; used by MouseEnter and MouseUp.
            ButtonHover_ = value
        End Set
    End Property

    Public Property ButtonBackColor() As Color
        Get
            Return ButtBack
        End Get
        Set(value As Color)
            ButtBack = value
            ' Back and fore colours reach the child labels immediately, unlike the hover and
            ' mouse-down colours.
            BckButton.BackColor = value
            FwButton.BackColor = value
        End Set
    End Property

    Public Property ButtonForeColor() As Color
        Get
            Return ButtFore
        End Get
        Set(value As Color)
            ButtFore = value
            BckButton.ForeColor = value
            FwButton.ForeColor = value
        End Set
    End Property
    Public Property LabelBackColor() As Color
        Get
            Return LBLBack
        End Get
        Set(value As Color)
            LBLBack = value
            ' Only StateLabel is affected; the buttons keep their own back colour.
            StateLabel.BackColor = value
        End Set
    End Property
    Public Property LabelForeColor() As Color
        Get
            Return LBLFore
        End Get
        Set(value As Color)
            LBLFore = value
            StateLabel.ForeColor = value
        End Set
    End Property
    Public Enum Lang
        English
        Française
        Español
        Deutsch
        Nederlands
    End Enum
    Public Property Language() As Lang
        Get
            Return Langu
        End Get
        Set(value As Lang)
            Langu = value
            ' The label text is rebuilt right away in the new language.
            AdjustStateLabel()
        End Set
    End Property

    Public Property LabelBorder() As BorderStyle
        Get
            Return LabelBorder_
        End Get
        Set(value As BorderStyle)
            LabelBorder_ = value
            StateLabel.BorderStyle = value
        End Set
    End Property


    ''' <summary>
    ''' The Load handler, so the label shows the real page count once the control has loaded.
    ''' </summary>
    Private Sub SW_LOAD() Handles MyBase.Load
        AdjustStateLabel()
    End Sub

    Public Property TabLessTabControl() As TabLessTabControl
        Get
            Return TabLessTabControl_
        End Get
        Set(value As TabLessTabControl)
            ' DispWorker, the buttons' Enabled states and the label follow the new control.
            TabLessTabControl_ = value
            AdjustStateLabel()
            'Forces us to redraw
            Invalidate()
        End Set
    End Property

    Private Sub AdjustStateLabel()
        ' SelectedIndex is -1 when no tab is selected, so DispWorker becomes 0; SelectedIndex 1
        ' gives page 2.
        DispWorker = TabLessTabControl_.SelectedIndex + 1
        BckButton.Enabled = TabLessTabControl_.SelectedIndex > 0
        ' With TabCount 5 and SelectedIndex 4, 4 < 4 is false and Forward is disabled; with no
        ' tabs both tests fail and both buttons are disabled.
        FwButton.Enabled = TabLessTabControl_.SelectedIndex < TabLessTabControl_.TabCount - 1
        ' Example: DispWorker 2, TabCount 5 and Deutsch give "Seite 2 von 5". With no tabs the
        ' label shows page 0 of 0.
        If Langu = Lang.English Then
            StateLabel.Text = "Page " & DispWorker & " of " & TabLessTabControl_.TabCount
        ElseIf Langu = Lang.Française Then
            StateLabel.Text = "Page " & DispWorker & " de " & TabLessTabControl_.TabCount
        ElseIf Langu = Lang.Español Then
            StateLabel.Text = "Página " & DispWorker & " de " & TabLessTabControl_.TabCount
        ElseIf Langu = Lang.Deutsch Then
            StateLabel.Text = "Seite " & DispWorker & " von " & TabLessTabControl_.TabCount
        ElseIf Langu = Lang.Nederlands Then
            StateLabel.Text = "Pagina " & DispWorker & " van " & TabLessTabControl_.TabCount
        End If
    End Sub

    Private Sub BckBtnClick(ByVal sender As Object, ByVal e As EventArgs) Handles BckButton.Click
        ' Changing SelectedIndex switches the page on the TabControl itself; AdjustStateLabel
        ' disables Back at index 0, so a click cannot normally move below 0.
        TabLessTabControl_.SelectedIndex -= 1
        DispWorker = TabLessTabControl_.SelectedIndex + 1
        If TabLessTabControl_.SelectedIndex = 0 Then
            BckButton.Enabled = False
        Else
            BckButton.Enabled = True
        End If
        FwButton.Enabled = True
        ' AdjustStateLabel recomputes DispWorker and both Enabled states from the new index, so
        ' the label and buttons always end up matching the selected page.
        AdjustStateLabel()
    End Sub
    ''' <summary>
    ''' Page number shown in the label, counted from 1 and kept in step with the selected page.
    ''' </summary>
    Public DispWorker As Integer = 1
    Private Sub FwBtnClick(ByVal sender As Object, ByVal e As EventArgs) Handles FwButton.Click
        ' Forward is disabled on the last page, so a click normally moves at most to TabCount - 1.
        TabLessTabControl_.SelectedIndex += 1
        DispWorker = TabLessTabControl_.SelectedIndex + 1
        ' With TabCount 3, moving from index 1 to 2 makes 2 = 3 - 1 true and disables Forward.
        If TabLessTabControl_.SelectedIndex = TabLessTabControl_.TabCount - 1 Then
            FwButton.Enabled = False
        Else
            FwButton.Enabled = True
        End If
        ' After a forward move the index is at least 1, so Back can always be used.
        BckButton.Enabled = True
        AdjustStateLabel()
    End Sub
End Class
