''' <summary>
''' Each test uses the main form as the program creates it, through its controls found by name.
''' </summary>
Public Class FormMainTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh form for each test, since xUnit builds a new instance of the class per test and
    ''' Dispose releases it afterwards.
    ''' </summary>
    Private ReadOnly Main As FormMain

    Public Sub New()
        ' Builds the application object by reflection so the form is made by the program's own
        ' start-up code rather than by calling New on FormMain.
        Dim app As Object = Activator.CreateInstance(GetType(FormMain).Assembly.GetType("RGB2HEX_TOOL_2k16.My.MyApplication"))
        Dim hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are protected members of WindowsFormsApplicationBase, so
        ' they are reached with the NonPublic flag; calling OnCreateMainForm fills MainForm, which
        ' the next line reads.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Main = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", hidden).GetValue(app)
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    Private Function Find(ByVal name As String) As Object
        ' Searches nested containers too and takes the first match, so a misspelt name throws
        ' instead of returning Nothing; the result is Object, so callers use it late-bound or
        ' assign it to a typed variable.
        Return Main.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Clicks the button and answers each dialog it opens: the font dialog takes the last font of
    ''' its list, the colour dialog takes the colour typed into its Red, Green and Blue boxes, and
    ''' both are closed with OK. Returns the name of the font taken, if any.
    ''' </summary>
    Private Function ClickAndAnswer(ByVal buttonName As String, ByVal colour As Color) As String
        ' Captured by the Tick handler and stays Nothing when no font dialog appears.
        Dim chosenFont As String = Nothing
        Const WM_CHAR As Integer = &H102
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' The timer is started before the click because PerformClick blocks while a modal dialog
        ' is open; its ticks still run on that dialog's message loop.
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot Main)
                ' A tick that comes before the dialog has opened does nothing and waits for the
                ' next one.
                If dialog Is Nothing Then Return
                If dialog.Text = "Font" Then
                    ' The leftmost list box is taken as the font name list.
                    Dim fonts As ListBox = dialog.Controls.OfType(Of ListBox)().OrderBy(Function(l) l.Left).First()
                    fonts.SelectedIndex = fonts.Items.Count - 1
                    chosenFont = fonts.Text
                Else
                    ' The timer keeps running after a font dialog, so a colour dialog opened by
                    ' the same click is answered too; it stops only after the colour dialog.
                    For Each channel In {("Red:", colour.R), ("Green:", colour.G), ("Blue:", colour.B)}
                        Dim label As Label = dialog.Controls.OfType(Of Label)().First(Function(l) l.Text = channel.Item1)
                        ' The box is the text box right of the label whose vertical span overlaps
                        ' it.
                        Dim box As TextBox = dialog.Controls.OfType(Of TextBox)().First(Function(t) t.Left > label.Left AndAlso t.Top < label.Bottom AndAlso t.Bottom > label.Top)
                        ' Selecting all first makes the typed digits replace the old value.
                        box.SelectAll()
                        For Each key As Char In channel.Item2.ToString()
                            ' Each digit goes through the box's WndProc as a typed character
                            ' would, so 128 is sent as '1', '2', '8'.
                            wndProc.Invoke(box, {Message.Create(box.Handle, WM_CHAR, New IntPtr(AscW(key)), IntPtr.Zero)})
                        Next
                    Next
                    answer.Stop()
                End If
                ' Clicking OK closes the dialog, which lets the blocked PerformClick return.
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub
        answer.Start()
        Find(buttonName).PerformClick()
        Return chosenFont
    End Function

    <Fact>
    Public Sub StartShowsBorderlessCentredFormWithIconAndCredits()
        Dim area As Rectangle = Screen.FromControl(Main).WorkingArea
        Assert.Equal(FormBorderStyle.None, Main.FormBorderStyle)
        ' Horizontal centring with integer division: a working area at 0 that is 1920 wide and a
        ' form 600 wide give a Left of 660.
        Assert.Equal(area.Left + (area.Width - Main.Width) \ 2, Main.Left)
        Assert.Equal(16, Main.Icon.Width)
        Assert.StartsWith("Credits:", Find("StatusStripAbout").Items(0).Text)
    End Sub

    <Fact>
    Public Sub BackgroundColourShowsCodesAndPreview()
        ClickAndAnswer("BtnSelColor", Color.FromArgb(255, 128, 0))
        Assert.Equal("Preview", Find("BtnSelColor").Text)
        Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), Find("BtnSelColor").BackColor.ToArgb())
        Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), Find("BtnSelRegFont").BackColor.ToArgb())
        ' The $ form lists blue, green, red: 255,128,0 becomes $0080FF.
        Assert.Equal("$0080FF", Find("TbHexCode").Text)
        Assert.Equal("rgb(255,128,0)", Find("TBRGB").Text)
    End Sub

    <Fact>
    Public Sub FontAndFontColourShowOnFontButton()
        Dim chosenFont As String = ClickAndAnswer("BtnSelRegFont", Color.FromArgb(10, 20, 200))
        Dim fontButton As Button = Find("BtnSelRegFont")
        Assert.Equal(chosenFont, fontButton.Font.Name)
        Assert.Equal(chosenFont, fontButton.Text)
        Assert.Equal(Color.FromArgb(10, 20, 200).ToArgb(), fontButton.ForeColor.ToArgb())
        ' Same order for the font colour: blue 200 is C8, green 20 is 14, red 10 is 0A.
        Assert.Equal("$C8140A", Find("TbFontHexCode").Text)
        Assert.Equal("rgb(10,20,200)", Find("TBFontRGB").Text)
    End Sub

    <Theory>
    <InlineData("TbHexCode", "BtnPräfixHash", "BtnPräfixDollar")>
    <InlineData("TbFontHexCode", "BtnPräfixHashFont", "BtnPräfixDollarFont")>
    Public Sub PrefixButtonsSwapCodeForm(ByVal box As String, ByVal hash As String, ByVal dollar As String)
        Find(box).Text = "$0080FF"
        ' # reverses the byte order to red, green, blue; a second click must leave it unchanged,
        ' and $ restores the original.
        Find(hash).PerformClick()
        Assert.Equal("#FF8000", Find(box).Text)
        Find(hash).PerformClick()
        Assert.Equal("#FF8000", Find(box).Text)
        Find(dollar).PerformClick()
        Assert.Equal("$0080FF", Find(box).Text)
    End Sub

    <Fact>
    Public Sub ConvertColorTurnsRgbToHexAndBack()
        Dim paste As TextBox = Find("TBWebHEXRGB")
        Dim convert As Button = Find("BtnConvWebOnly")
        ' The alpha part is dropped in hex and comes back as 1.0.
        paste.Text = "rgba(255,128,0,0.5)"
        convert.PerformClick()
        Assert.Equal("#FF8000", paste.Text)
        Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), convert.BackColor.ToArgb())
        convert.PerformClick()
        Assert.Equal("rgba(255,128,0,1.0)", paste.Text)
        Assert.Equal("Conversation Done", convert.Text)
        ' Two components are not a colour, so the text must stay as it was.
        paste.Text = "rgb(1,2)"
        convert.PerformClick()
        Assert.Equal("rgb(1,2)", paste.Text)
    End Sub

    <Fact>
    Public Sub ClickIntoCodeBoxSelectsAll()
        ' Invoked directly to raise the click without real mouse input.
        Dim onMouseClick As MethodInfo = GetType(Control).GetMethod("OnMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each name In {"TbHexCode", "TBRGB", "TbFontHexCode", "TBFontRGB", "TBWebHEXRGB"}
            Dim box As TextBox = Find(name)
            box.Text = "rgb(1,2,3)"
            onMouseClick.Invoke(box, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
            Assert.Equal(box.Text.Length, box.SelectionLength)
        Next
    End Sub

    <Fact>
    Public Sub ContactLinkOpensAddressWithStubsOnPath()
        ' Four folders up from the build output; putting the stubs first on PATH makes them found
        ' before other programs of the same name. The test passes if the click does not throw.
        Dim stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Find("StatusStripAbout").Items("TSStLblContactInc").PerformClick()
    End Sub

    <Fact>
    Public Sub ExitButtonClosesForm()
        Find("ExitBtn").PerformClick()
        ' The exit button must dispose the form, not only hide it.
        Assert.True(Main.IsDisposed)
    End Sub

End Class
