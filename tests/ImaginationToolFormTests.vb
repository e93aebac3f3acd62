''' <summary>
''' Drives the real form as Main starts it: input goes into its boxes, buttons are clicked on the
''' shown tab and keys reach the boxes the way Windows Forms routes a key press.
''' </summary>
Public Class ImaginationToolFormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test starts from a freshly
    ''' constructed form with its default texts.
    ''' </summary>
    Private ReadOnly form As New MelvoRo.ImaginationToolForm()
    ''' <summary>
    ''' This counts the forms that Click's timer closed. The tests read it as the number of message
    ''' boxes the form opened.
    ''' </summary>
    Private messageBoxes As Integer

    Public Sub New()
        ' Showing the form creates its window handles, which Focus and box.Handle in Send need.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>Clicks a button; a message box it opens is closed and counted.</summary>
    Private Sub Click(button As Button)
        ' While PerformClick is blocked inside a modal message box, that box's message loop still
        ' raises this Windows Forms timer's Tick. Each tick closes every open form except the test
        ' form. ToList takes a copy first because closing a form changes Application.OpenForms.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        ' In a single-line If, both statements after Then are
                                        ' conditional, so a form is counted only when it is
                                        ' closed.
                                        If box IsNot form Then box.Close() : messageBoxes += 1
                                    Next
                                End Sub
        closer.Start()
        ' PerformClick raises Click only when the button can be selected, so its tab is shown
        ' first. The button's direct parent must be a TabPage, or CType throws.
        form.TabForm.SelectedTab = CType(button.Parent, TabPage)
        button.PerformClick()
        ' The timer is disposed once the click returns, so it cannot close or count anything
        ' during the next step.
        closer.Dispose()
    End Sub

    ''' <summary>Sends a key message to a box, as a real key press reaches it.</summary>
    Private Function Send(box As Control, message As Integer, key As Integer) As Boolean
        form.TabForm.SelectedTab = CType(box.Parent, TabPage)
        box.Focus()
        ' The message codes are the Windows key messages: &H100 is key down, &H101 is key up and
        ' &H102 is a character.
        Dim args As Object() = {System.Windows.Forms.Message.Create(box.Handle, message, New IntPtr(key), IntPtr.Zero)}
        ' ProcessKeyMessage is not public, so it is called through reflection. It returns True
        ' when some handler on the path marked the key as handled.
        Return CBool(GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, args))
    End Function

    Private Sub Press(box As Control, ParamArray keys As Keys())
        For Each key In keys
            ' Only key-down messages are sent, which is what the arrow-key and Enter handlers
            ' react to.
            Send(box, &H100, key)
        Next
    End Sub

    ''' <summary>The weights of the switches whose on button is green, highest first.</summary>
    Private Function SwitchesOn() As String
        ' The buttons are listed from weight 256 down to 1, so the joined texts come out highest
        ' first.
        Dim onButtons = {form.BTN_on8, form.BTN_on7, form.BTN_on6, form.BTN_on5, form.BTN_on4, form.BTN_on3, form.BTN_on2, form.BTN_on1, form.BTN_on0}
        Return String.Join(" ", onButtons.Where(Function(b) b.BackColor = Color.Green).Select(Function(b) b.Text))
    End Function

    <Fact>
    Public Sub Start_OpensFourTabsAtAddressZeroWithTheSchematicDrawn()
        Assert.Equal("RenreRio", form.Text)
        Assert.Equal({"Dip Switch", "Power", "EvenLoad", "Rigging"}, form.TabForm.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text))
        Assert.Equal("0", form.TXT_Dip.Text)
        Assert.All({form.BTN_off0, form.BTN_off1, form.BTN_off2, form.BTN_off3, form.BTN_off4, form.BTN_off5, form.BTN_off6, form.BTN_off7, form.BTN_off8},
                   Sub(b) Assert.Equal(Color.Green, b.BackColor))
        Assert.Equal("", SwitchesOn())
        Dim schematic = CType(form.BridleSchematic.Image, Bitmap)
        ' One black pixel and one white pixel show that the schematic image was drawn when the
        ' form started.
        Assert.Equal(Color.Black.ToArgb(), schematic.GetPixel(110, 75).ToArgb())
        Assert.Equal(Color.White.ToArgb(), schematic.GetPixel(119, 20).ToArgb())
    End Sub

    <Fact>
    Public Sub Convert_SetsTheNineSwitchesFromTheAddress()
        form.TXT_Dip.Text = "300"
        Click(form.BTN_Dip)
        ' 300 = 256 + 32 + 8 + 4, so only these four on buttons turn green.
        Assert.Equal("256 32 8 4", SwitchesOn())
        Assert.Equal(0, messageBoxes)
    End Sub

    <Fact>
    Public Sub Convert_OutOfRangeOrNotANumber_ShowsAMessageAndLeavesTheSwitches()
        form.TXT_Dip.Text = "5"
        Click(form.BTN_Dip)
        For Each bad In {"512", "abc"}
            form.TXT_Dip.Text = bad
            Click(form.BTN_Dip)
        Next
        Assert.Equal(2, messageBoxes)
        ' 512 is above 511, the sum of all nine weights, and "abc" is not a number. Each opens one
        ' message, and the switches stay at 5 = 4 + 1.
        Assert.Equal("4 1", SwitchesOn())
    End Sub

    <Fact>
    Public Sub SwitchButtons_ShowTheirSumInTheAddressBox()
        Click(form.BTN_on8)
        Click(form.BTN_on2)
        Click(form.BTN_on0)
        ' 256 + 4 + 1 = 261. Turning switch 2 off removes 4, which gives 257.
        Assert.Equal("261", form.TXT_Dip.Text)
        Click(form.BTN_off2)
        Assert.Equal("257", form.TXT_Dip.Text)
        Assert.Equal("256 1", SwitchesOn())
    End Sub

    <Fact>
    Public Sub OffsetPlus_AddsTheOffsetAndCountsUp_ASumPast511ShowsAMessage()
        form.TXT_Dip.Text = "10"
        form.TXT_Offset.Text = "5"
        Click(form.BTN_Offset)
        Assert.Equal("15", form.TXT_Dip.Text)
        Assert.Equal("1", form.TXT_FixNr.Text)
        ' 10 + 5 = 15, which is 8 + 4 + 2 + 1. The fixture count goes from its start value up to
        ' 1.
        Assert.Equal("8 4 2 1", SwitchesOn())
        form.TXT_Dip.Text = "510"
        Click(form.BTN_Offset)
        form.TXT_Dip.Text = ""
        Click(form.BTN_Offset)
        form.TXT_Dip.Text = "1"
        form.TXT_FixNr.Text = ""
        Click(form.BTN_Offset)
        ' 510 + 5 = 515 is past 511, the address is empty, and the count box is empty. Each case
        ' gives one message, and none of them changes the switches set for 15.
        Assert.Equal(3, messageBoxes)
        Assert.Equal("8 4 2 1", SwitchesOn())
    End Sub

    <Fact>
    Public Sub OffsetMinus_SubtractsTheOffsetAndCountsDownToZero_ABelowZeroResultShowsAMessage()
        form.TXT_Dip.Text = "100"
        form.TXT_Offset.Text = "12"
        Click(form.BTN_offsetMinus)
        Assert.Equal("88", form.TXT_Dip.Text)
        Assert.Equal("0", form.TXT_FixNr.Text)
        form.TXT_Dip.Text = "5"
        Click(form.BTN_offsetMinus)
        form.TXT_Dip.Text = ""
        Click(form.BTN_offsetMinus)
        form.TXT_Dip.Text = "512"
        form.TXT_Offset.Text = "0"
        Click(form.BTN_offsetMinus)
        Assert.Equal(3, messageBoxes)
        ' 100 − 12 = 88 = 64 + 16 + 8, and the count steps down to 0. Then 5 − 12 is below zero,
        ' the address is empty, and 512 is out of range. That gives three messages, and the
        ' switches keep 88.
        Assert.Equal("64 16 8", SwitchesOn())
    End Sub

    <Fact>
    Public Sub ArrowKeysStepTheAddressAndEnterConvertsIt()
        form.TXT_Dip.Text = "20"
        ' After Enter converts 20, Up adds 1 twice to give 22. Right adds 10, Down subtracts 1,
        ' and Left subtracts 10 each time: 32, 31, 11.
        Press(form.TXT_Dip, Keys.Enter, Keys.Up, Keys.Up)
        Assert.Equal("22", form.TXT_Dip.Text)
        Press(form.TXT_Dip, Keys.Right)
        Assert.Equal("32", form.TXT_Dip.Text)
        Press(form.TXT_Dip, Keys.Down)
        Assert.Equal("31", form.TXT_Dip.Text)
        Press(form.TXT_Dip, Keys.Left, Keys.Left)
        Assert.Equal("11", form.TXT_Dip.Text)
        form.TXT_Dip.Text = "77"
        Press(form.TXT_Dip, Keys.Enter)
        Assert.Equal("64 8 4 1", SwitchesOn())
        For Each bad In {"600", ""}
            form.TXT_Dip.Text = bad
            Press(form.TXT_Dip, Keys.Up, Keys.Down)
        Next
        ' Arrow keys on 600 or on an empty box leave the switches at 77 = 64 + 8 + 4 + 1.
        Assert.Equal("64 8 4 1", SwitchesOn())
    End Sub

    <Fact>
    Public Sub ArrowKeysStepFromTheSumOfClickedSwitches()
        Click(form.BTN_on8)
        Press(form.TXT_Dip, Keys.Down)
        ' Clicking on8 makes the address 256, and Down steps it to 255, which turns on all eight
        ' lower switches.
        Assert.Equal("255", form.TXT_Dip.Text)
        Assert.Equal("128 64 32 16 8 4 2 1", SwitchesOn())
    End Sub

    <Fact>
    Public Sub Power_RecomputesOnKeyReleaseAndLetsOnlyDigitsBeTyped()
        form.TXT_v1.Text = "230"
        form.TXT_a1.Text = "2"
        ' Each result is recomputed on key up: 230 × 2 = 460, 10 / 4 = 2.5 and 120 / 4 = 30.
        Send(form.TXT_a1, &H101, Keys.D2)
        Assert.Equal("460", form.TXT_w1.Text)
        form.TXT_w2.Text = "10"
        form.TXT_v2.Text = "4"
        Send(form.TXT_v2, &H101, Keys.D4)
        Assert.Equal("2.5", form.TXT_a2.Text)
        form.TXT_w3.Text = "120"
        form.TXT_A3.Text = "4"
        Send(form.TXT_A3, &H101, Keys.D4)
        Assert.Equal("30", form.TXT_v3.Text)
        ' Digits, backspace (8) and Enter (13) go unhandled and so reach the box. "." and "a" are
        ' marked handled, which keeps them out of the box.
        Assert.Equal({False, False, False, True, True}, {"7"c, ChrW(8), ChrW(13), "."c, "a"c}.Select(Function(c) Send(form.TXT_v1, &H102, AscW(c))))
    End Sub

    <Fact>
    Public Sub EvenLoad_SpreadsTheWholeLoadOverThePoints()
        form.TXT_evenload.Text = "1000"
        Click(form.BTN_calc_evenload)
        ' The three rounded values add up to 1001. The five-point row is checked to sum to 1000
        ' within six decimal places.
        Assert.Equal({"188", "625", "188"}, {form.TXT_evenLoad13.Text, form.TXT_evenLoad23.Text, form.TXT_evenLoad33.Text})
        Assert.Equal(1000.0, {form.TXT_EvenLoad15, form.TXT_EvenLoad25, form.TXT_EvenLoad35, form.TXT_EvenLoad45, form.TXT_EvenLoad55}.Sum(Function(b) CDbl(b.Text)), 6)
    End Sub

    <Fact>
    Public Sub Rigging_CalculatesBothWeightsTheAngleBetweenAndDrawsTheLegs()
        form.TXT_w.Text = "1000"
        form.TXT_angle1.Text = "30"
        form.TXT_angle2.Text = "45"
        Click(form.BTN_calculateWeight)
        Assert.StartsWith("732.05", form.LBL_W1.Text)
        Assert.StartsWith("896.57", form.LBL_w2.Text)
        ' 180 − 30 − 45 = 105.
        Assert.Equal("105", form.Label12.Text)
        ' Labels 8 to 11 repeat both angles and both computed weights on the drawing.
        Assert.Equal({"30", "45", form.LBL_W1.Text, form.LBL_w2.Text}, {form.Label8.Text, form.Label9.Text, form.Label10.Text, form.Label11.Text})
        Dim legs = CType(form.DrawBridle.Image, Bitmap)
        ' Every pixel of the drawing is scanned for blue, the colour the legs are drawn in.
        Assert.Contains(Color.Blue.ToArgb(), Enumerable.Range(0, legs.Width * legs.Height).Select(Function(i) legs.GetPixel(i Mod legs.Width, i \ legs.Width).ToArgb()))
    End Sub

    <Fact>
    Public Sub Rigging_PlusAndMinusStepEachAngleAndRecalculate()
        form.TXT_angle1.Text = "30"
        form.TXT_angle2.Text = "45"
        Click(form.Button3)
        Assert.Equal("31", form.TXT_angle1.Text)
        ' Button3 adds 1 to the first angle, so 180 − 31 − 45 = 104.
        Assert.Equal("104", form.Label12.Text)
        Click(form.Button4)
        Click(form.Button4)
        Assert.Equal("29", form.TXT_angle1.Text)
        Click(form.Button2)
        Assert.Equal("46", form.TXT_angle2.Text)
        Click(form.Button1)
        Click(form.Button1)
        Assert.Equal("44", form.TXT_angle2.Text)
        ' Button4 and Button1 each subtract 1, and Button2 adds 1. That leaves 29 and 44, so 180 −
        ' 29 − 44 = 107.
        Assert.Equal("107", form.Label12.Text)
    End Sub
End Class
