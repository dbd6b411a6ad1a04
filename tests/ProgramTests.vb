''' <summary>
''' Exercises the tab control's window procedure and the program's own entry point. The first test
''' calls the protected WndProc through reflection with a hand-built message, and switches design
''' mode on by attaching a stub ISite. The second drives the real message loop by hooking
''' Application.Idle, acting as the user each time a new single window is up, then checks the
''' windows it saw and that none remain.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub TabStripMessageIsAnsweredOnlyOutsideDesignMode()
        Using tabs As New TabLessTabControl()
            Dim wndProc = GetType(TabLessTabControl).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            ' WndProc takes the Message by reference, so Invoke writes the updated structure back
            ' into args(0); that is why the result is read from the array and not from a local.
            Dim args = New Object() {Message.Create(tabs.Handle, &H1328, IntPtr.Zero, IntPtr.Zero)}
            wndProc.Invoke(tabs, args)
            ' Outside design mode the message is answered with 1.
            Assert.Equal(New IntPtr(1), CType(args(0), Message).Result)

            ' A site whose DesignMode is True puts the control in design mode, after which the
            ' same message keeps a zero result.
            tabs.Site = New DesignSite()
            ' A fresh message is built so the earlier result of 1 cannot carry over into this
            ' check.
            args(0) = Message.Create(tabs.Handle, &H1328, IntPtr.Zero, IntPtr.Zero)
            wndProc.Invoke(tabs, args)
            Assert.Equal(IntPtr.Zero, CType(args(0), Message).Result)
            tabs.Site = Nothing
        End Using
    End Sub

    ''' <summary>
    ''' Only DesignMode matters here; Component, Container and Name stay empty, and GetService
    ''' returns Nothing.
    ''' </summary>
    Private Class DesignSite
        Implements ComponentModel.ISite
        Public ReadOnly Property Component As ComponentModel.IComponent Implements ComponentModel.ISite.Component
        Public ReadOnly Property Container As ComponentModel.IContainer Implements ComponentModel.ISite.Container
        Public ReadOnly Property DesignMode As Boolean = True Implements ComponentModel.ISite.DesignMode
        Public Property Name As String Implements ComponentModel.ISite.Name
        Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
            Return Nothing
        End Function
    End Class

    ''' <summary>
    ''' Runs the program itself: Numbers opens Text from its page 3, Text opens a new Numbers from
    ''' its page 3, and the program ends only when that last window is closed.
    ''' </summary>
    <Fact>
    Public Sub DemoWindowsOpenEachOtherAndTheProgramEndsWithTheLast()
        Dim steps As New List(Of String)
        Dim last As Form = Nothing
        ' Disposed forms are left out so that a window already closed is not counted as open.
        Dim openForms = Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) Not f.IsDisposed).ToList()
        Dim user As EventHandler =
            Sub()
                Dim forms = openForms()
                ' Idle fires many times, so the handler acts only when exactly one window is open
                ' and it is not the one already handled; this drives each window once and skips
                ' the moments while one window hands over to the next.
                If forms.Count <> 1 OrElse forms(0) Is last Then Return
                last = forms(0)
                Dim shownSwitcher = last.Controls.OfType(Of UserControl)().Single()
                steps.Add(last.Name & ": " & UserActions.Find(shownSwitcher, "StateLabel").Text)
                ' The third window is the Numbers opened from Text; closing it, rather than
                ' clicking on, is what lets the program end.
                If steps.Count = 3 Then
                    last.Close()
                Else
                    ' Two forward clicks move from page 1 to page 3, where the button that opens
                    ' the other window is pressed: Button2 on Numbers, Button1 on Text.
                    UserActions.ClickOn(shownSwitcher.Controls("FwButton"))
                    UserActions.ClickOn(shownSwitcher.Controls("FwButton"))
                    CType(UserActions.Find(last, If(TypeOf last Is Numbers, "Button2", "Button1")), Button).PerformClick()
                End If
            End Sub
        AddHandler Application.Idle, user
        Try
            ' Main runs on this thread and returns only when its message loop ends, so the
            ' assertions below run after all three windows have been handled.
            GetType(Numbers).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Finally
            RemoveHandler Application.Idle, user
        End Try
        Assert.Equal({"Numbers: Page 1 of 3", "Text: TabPage1", "Numbers: Page 1 of 3"}, steps)
        Assert.Empty(openForms())
    End Sub
End Class
