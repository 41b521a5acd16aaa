''' <summary>
''' The main window as the program starts it: the keys and labels that move the highlight, the
''' clock line, dragging, F11 and F12, and the power key that opens the popup menu.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' The window under test, replaced by each call to Start.
    ''' </summary>
    Private Main As frmMain

    Private Sub Start()
        Main = New frmMain
        Main.Show()
        ' Pumping 100 ms lets the window's load and first messages run before a test looks at it.
        Pump(100)
    End Sub

    Public Sub New()
        ' The highlight starts on Label1 for each new window, since MenuID is shared state set to
        ' 1 before every test.
        MenuID = 1
        Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    <Fact>
    Public Sub ArrowKeysAndLabelsMoveTheHighlight()
        Dim Down = Part(Of PictureBox)(Main, "btDownArrow")
        Dim Left As Integer = Down.Left
        Assert.Equal(Color.DarkGreen, Main.Label1.BackColor)

        Press(Down)
        Assert.Equal(Left + 1, Down.Left)
        Release(Down)
        Assert.Equal(Left, Down.Left)
        Assert.Equal(2, MenuID)
        Assert.Equal(Color.DarkGreen, Main.Label2.BackColor)
        Assert.Equal(Color.Lime, Main.Label1.BackColor)

        Press(Part(Of PictureBox)(Main, "btUpArrow"))
        Press(Part(Of PictureBox)(Main, "btUpArrow"))
        Assert.Equal(6, MenuID)
        Assert.Equal(Color.DarkGreen, Main.Label6.BackColor)

        Raise(Main.Label3, "OnClick", EventArgs.Empty)
        Assert.Equal(3, MenuID)
        Assert.Equal(Color.Lime, Main.Label3.ForeColor)
        ' Only the chosen line stays lit, also after a jump over its neighbours.
        Assert.Equal({Main.Label3}, {Main.Label1, Main.Label2, Main.Label3, Main.Label4, Main.Label5, Main.Label6}.Where(Function(L) L.BackColor = Color.DarkGreen))
    End Sub

    <Fact>
    Public Sub TheClockTicksAndTheWindowDrags()
        Assert.Equal(New Size(235, 539), Main.Size)
        ' After 1200 ms of pumping, the clock line has been written with the month, the day and a
        ' trailing "   0000".
        Pump(1200)
        Assert.StartsWith(" " & Format(Now, "MMM") & "   " & Now.Day & ",  ", Main.Label8.Text)
        Assert.EndsWith("   0000", Main.Label8.Text)

        Dim Origin As Point = Main.Location
        ' Pressing at (10, 10) and moving to (15, 12) moves the window by the difference, (5, 2).
        Press(Main, 10, 10)
        Raise(Main, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 15, 12, 0))
        Assert.Equal(New Point(Origin.X + 5, Origin.Y + 2), Main.Location)
    End Sub

    <Fact>
    Public Sub F12AndF11ChooseTheWindowShapeOfTheNextStart()
        Assert.NotNull(Main.Region)
        ' F12 stores mEsc as True and hides the window, so the next window starts without a
        ' Region, and F11 clears mEsc, so the one after has a Region again.
        Raise(Main, "OnKeyDown", New KeyEventArgs(Keys.F12))
        Assert.True(Global.BCP7000.My.Settings.mEsc)
        Assert.False(Main.Visible)

        Start()
        Assert.Null(Main.Region)
        Raise(Main, "OnKeyDown", New KeyEventArgs(Keys.F11))
        Assert.False(Global.BCP7000.My.Settings.mEsc)
        Start()
        Assert.NotNull(Main.Region)
    End Sub

    <Fact>
    Public Sub ThePowerKeyOpensThePopupMenu()
        Dim Power = Part(Of PictureBox)(Main, "btPower")
        Dim Menu = Part(Of ContextMenuStrip)(Main, "PopupMenuStrip")
        ' The power key is shown inside the 539-pixel-high window.
        Assert.True(Power.Width > 0 And Power.Bottom < 539)

        Press(Power)
        Assert.True(Menu.Visible)
        Assert.Equal(12, Menu.Items.Count)
        Release(Power)
        Menu.Close()
    End Sub
End Class
