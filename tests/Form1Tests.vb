' Drives Form1 as a user does: buttons by PerformClick, sliders by Value, and the window, labels,
' boxes and timers through their own protected On... methods, so that the form's Handles clauses run.
Public Class Form1Tests

    ''' <summary>
    ''' Show runs the form's Load handling and creates its controls, so every test starts from the
    ''' values Form1 sets when it opens; each caller disposes the form through Using.
    ''' </summary>
    Private Shared Function Open() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Reflection finds the protected On... method on the target's runtime type or a base class and
    ''' calls it with the given event data, or EventArgs.Empty when none is passed, so the handlers
    ''' run without any real input.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Object, ByVal name As String, Optional ByVal args As EventArgs = Nothing)
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    ' One Timer1 tick, then the boxes in the sliders' order: Size, Splay, Stretch, Skew, Speed, Z Scale, Z.
    Private Shared Function Boxes(ByVal form As Form1) As String
        ' The tick copies the sliders into the boxes first; without it the boxes would still hold
        ' older values.
        Raise(form.Timer1, "OnTick")
        Return String.Join(" ", form.TextBoxSize.Text, form.TextBoxSplay.Text, form.TextBoxStretch.Text, form.TextBoxSkew.Text,
                           form.TextBoxSpeed.Text, form.TextBoxScale.Text, form.TextBoxZorder.Text)
    End Function

    ' Sets the sliders in the boxes' order, from Size on.
    Private Shared Sub Slide(ByVal form As Form1, ByVal ParamArray values As Integer())
        ' Values fill the sliders from Size on, so a shorter list leaves the rest alone; more than
        ' seven values would overrun the array, and a value outside a slider's Minimum to Maximum
        ' range throws.
        Dim sliders = {form.TrackBarSize, form.TrackBarSplay, form.TrackBarStretch, form.TrackBarSkew, form.TrackBarSpeed, form.TrackBarScale, form.TrackBarZorder}
        For i = 0 To values.Length - 1
            sliders(i).Value = values(i)
        Next
    End Sub

    ' The swept sliders: Size, Splay, Stretch, Skew.
    Private Shared Function Swept(ByVal form As Form1) As Integer()
        Return {form.TrackBarSize.Value, form.TrackBarSplay.Value, form.TrackBarStretch.Value, form.TrackBarSkew.Value}
    End Function

    ''' <summary>
    ''' In the same order as Swept, so a label's index matches its slider's.
    ''' </summary>
    Private Shared Function SweptLabels(ByVal form As Form1) As Control()
        Return {form.Sizelabel, form.Splaylabel, form.Stretchlabel, form.Skewlabel}
    End Function

    <Fact>
    Public Sub StartShowsTheWindowWithPanelAndHelp()
        Using form = Open()
            Assert.Equal("10NE", form.Text)
            Assert.True(form.Panel1.Visible)
            Assert.True(form.TextBoxInfo.Visible)
            Assert.Contains("Double-click", form.TextBoxInfo.Text)
            ' The help text must equal the string kept in Form1's resources, not just contain the
            ' phrase.
            Assert.Equal(New ComponentModel.ComponentResourceManager(GetType(Form1)).GetString("TextBoxInfo.Text"), form.TextBoxInfo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SweepIntervalAtStartIsTheOneOfSpeed25()
        Using form = Open()
            ' Interval is 501 minus ten times Speed: 501 - 250 = 251 at the starting Speed of 25.
            Assert.Equal(251, form.Timer2.Interval)
        End Using
    End Sub

    <Fact>
    Public Sub RingsStandAroundTheCentreWithAGreyCrosshair()
        ' The bitmap takes the form's outer size, and both paints draw into it through g.
        Using form = Open(), picture As New Bitmap(form.Width, form.Height), g = Graphics.FromImage(picture)
            ' Z Scale 2, Stretch 50 and Skew 100 make ring a 40a wide and 10a high; Z 2 x Z Scale centres it.
            Slide(form, 2, 10, 50, 100, 25, 2, 4)
            ' The crosshair takes the centre that the paint before it found.
            Raise(form, "OnPaint", New PaintEventArgs(g, form.ClientRectangle))
            Raise(form, "OnPaint", New PaintEventArgs(g, form.ClientRectangle))
            ' The / operator gives Doubles, so an odd width leaves a half pixel that CInt rounds
            ' to even when sampling.
            Dim x = form.Width / 2, y = form.Height / 2
            Dim row = Enumerable.Range(0, picture.Width).Select(Function(px) picture.GetPixel(px, CInt(y)).ToArgb()).ToArray()
            Dim column = Enumerable.Range(0, picture.Height).Select(Function(py) picture.GetPixel(CInt(x), py).ToArgb()).ToArray()
            ' Only pixels exactly Blue count, and each list must match within one pixel: two
            ' crossings on each side, at 40 and 20 from centre across and at 10 and 5 down.
            AssertNear(PixelsOf(row, Color.Blue), {x - 40, x - 20, x + 20, x + 40})
            AssertNear(PixelsOf(column, Color.Blue), {y - 10, y - 5, y + 5, y + 10})
            ' The centre is grey, not blue, so the crosshair is drawn over the rings.
            Assert.Equal(Color.DarkGray.ToArgb(), picture.GetPixel(CInt(x), CInt(y)).ToArgb())
            ' The crosshair reaches Size x Splay = 20 either way.
            Dim grey = PixelsOf(column, Color.DarkGray)
            ' First and last grey pixel in the centre column mark the crosshair's two ends.
            AssertNear({grey.First(), grey.Last()}, {y - 20, y + 20})
        End Using
    End Sub

    ''' <summary>
    ''' Gives indices, not colours; a blended pixel of another ARGB value is not counted.
    ''' </summary>
    Private Shared Function PixelsOf(ByVal line As Integer(), ByVal colour As Color) As Integer()
        Return Enumerable.Range(0, line.Length).Where(Function(i) line(i) = colour.ToArgb()).ToArray()
    End Function

    ''' <summary>
    ''' Checks both ways, so a missing point and a stray one both fail: found {59, 61} meets
    ''' expected {60}, but an extra 70 does not.
    ''' </summary>
    Private Shared Sub AssertNear(ByVal found As IEnumerable(Of Integer), ByVal expected As Double())
        Assert.All(expected, Sub(e) Assert.Contains(found, Function(f) Math.Abs(f - e) <= 1))
        Assert.All(found, Sub(f) Assert.Contains(expected, Function(e) Math.Abs(f - e) <= 1))
    End Sub

    <Fact>
    Public Sub Timer1CopiesTheValuesIntoTheBoxes()
        Using form = Open()
            Assert.True(form.Timer1.Enabled)
            Assert.Equal(1, form.Timer1.Interval)
            ' The starting slider values, read through one Timer1 tick.
            Assert.Equal("1 1 50 50 25 1 2", Boxes(form))
        End Using
    End Sub

    <Fact>
    Public Sub EachSliderSetsItsValue()
        Using form = Open()
            Slide(form, 7, 8, 9, 10, 11, 12, 13)
            Assert.Equal("7 8 9 10 11 12 13", Boxes(form))
            ' Speed 11 gives 501 - 110 = 391.
            Assert.Equal(501 - 110, form.Timer2.Interval)
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnTheWindowTogglesThePanelAndHidesHelp()
        Using form = Open()
            ' Each window click flips the panel, while help, once hidden, stays hidden.
            Raise(form, "OnClick")
            Assert.False(form.Panel1.Visible)
            Assert.False(form.TextBoxInfo.Visible)
            Raise(form, "OnClick")
            Assert.True(form.Panel1.Visible)
            Assert.False(form.TextBoxInfo.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickShowsHelpAndAClickOnItHidesIt()
        Using form = Open()
            Raise(form, "OnClick")
            ' OnDoubleClick is raised alone, so no extra click flips the panel back.
            Raise(form, "OnDoubleClick")
            Assert.True(form.TextBoxInfo.Visible)
            Assert.False(form.Panel1.Visible)
            Raise(form.TextBoxInfo, "OnClick")
            Assert.False(form.TextBoxInfo.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AutoStartsAndStopsTheSweep()
        Using form = Open()
            form.AutoButton.PerformClick()
            Assert.True(form.Timer2.Enabled)
            ' While sweeping, the four labels and the button all turn GreenYellow.
            Assert.All(SweptLabels(form).Concat({form.AutoButton}), Sub(c) Assert.Equal(Color.GreenYellow, c.ForeColor))
            Raise(form.Timer2, "OnTick")
            ' From {1, 1, 50, 50} one tick gives {1, 2, 51, 51}: Size sits at its minimum and
            ' holds, the other three step up by one.
            Assert.Equal({1, 2, 51, 51}, Swept(form))
            form.AutoButton.PerformClick()
            Assert.False(form.Timer2.Enabled)
            Assert.Equal(Color.Red, form.AutoButton.ForeColor)
            Assert.All(SweptLabels(form), Sub(c) Assert.Equal(Color.White, c.ForeColor))
        End Using
    End Sub

    <Fact>
    Public Sub SweepClampsAtASlidersLimitThenTurns()
        Using form = Open()
            ' Skew at its maximum: the first tick holds it and Size at 1, and the next turns both,
            ' Skew to 99 and Size to 2.
            form.TrackBarSkew.Value = 100
            form.AutoButton.PerformClick()
            Raise(form.Timer2, "OnTick")
            Assert.Equal({1, 100}, {form.TrackBarSize.Value, form.TrackBarSkew.Value})
            Raise(form.Timer2, "OnTick")
            Assert.Equal({2, 99}, {form.TrackBarSize.Value, form.TrackBarSkew.Value})
        End Using
    End Sub

    <Fact>
    Public Sub LabelPausesASweepAndResumesItInItsDirection()
        Using form = Open()
            ' From here the first tick sends all four down: Size by its start direction, the others off their maximum.
            Slide(form, 10, 1000, 100, 100)
            form.AutoButton.PerformClick()
            Raise(form.Timer2, "OnTick")
            ' A label click pauses only its own slider and turns the label red.
            For Each label In SweptLabels(form)
                Raise(label, "OnClick")
                Assert.Equal(Color.Red, label.ForeColor)
            Next
            Raise(form.Timer2, "OnTick")
            ' The first tick moved Size to 9 and held the others at their maximum; the paused
            ' second tick changed nothing.
            Assert.Equal({9, 1000, 100, 100}, Swept(form))
            For Each label In SweptLabels(form)
                Raise(label, "OnClick")
                Assert.Equal(Color.GreenYellow, label.ForeColor)
            Next
            Raise(form.Timer2, "OnTick")
            ' Resumed, all four step down one: Size continues its way, the others turn off their
            ' maximum.
            Assert.Equal({8, 999, 99, 99}, Swept(form))
        End Using
    End Sub

    <Fact>
    Public Sub ValueBoxTurnsASweepAroundAndAPausedOneStaysPaused()
        Using form = Open()
            Slide(form, 10, 10)
            form.AutoButton.PerformClick()
            For Each box In {form.TextBoxSize, form.TextBoxSplay, form.TextBoxStretch, form.TextBoxSkew}
                ' A left click in a value box reverses its slider: Size 10 goes up to 11, the
                ' others go down one.
                Raise(box, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Next
            Raise(form.Timer2, "OnTick")
            Assert.Equal({11, 9, 49, 49}, Swept(form))
            Raise(form.Skewlabel, "OnClick")
            ' Clicking the box of a paused slider leaves it paused, so Skew stays at 49 while the
            ' others move on.
            Raise(form.TextBoxSkew, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Raise(form.Timer2, "OnTick")
            Assert.Equal({12, 8, 48, 49}, Swept(form))
        End Using
    End Sub

    <Fact>
    Public Sub FixRecentresForZScale60AndResumesPausedSweepsUpward()
        Using form = Open()
            form.AutoButton.PerformClick()
            Raise(form.Sizelabel, "OnClick")
            form.TrackBarScale.Value = 60
            form.TrackBarStretch.Value = 30
            ' With Z Scale 60, Fix sets Z to 120 and the boxes read Size 100, Splay 10, Skew 30
            ' and Speed 50.
            form.ZFix.PerformClick()
            Assert.Equal(120, form.TrackBarZorder.Value)
            Assert.Equal("100 10 30 30 50 60 120", Boxes(form))
            Raise(form.Sizelabel, "OnClick")
            ' A paused Size resumes upward after Fix, from 100 to 101.
            Raise(form.Timer2, "OnTick")
            Assert.Equal(101, form.TrackBarSize.Value)
        End Using
    End Sub

    <Fact>
    Public Sub RecallBringsBackWhatMemoryStored()
        Using form = Open()
            Slide(form, 1, 5, 30, 70, 40, 3, 6)
            ' Memory keeps all seven values; the later Slide changes them so that Recall must
            ' restore them.
            form.Memory.PerformClick()
            Slide(form, 1, 15, 35, 75, 45, 8, 11)
            form.Recall.PerformClick()
            Assert.Equal("1 5 30 70 40 3 6", Boxes(form))
            form.AutoButton.PerformClick()
            Raise(form.Timer2, "OnTick")
            ' After Recall the sweep steps Splay, Stretch and Skew up by one from the recalled
            ' values, Speed stays at 40, and the interval follows it: 501 - 400 = 101.
            Assert.Equal({6, 31, 71, 40}, {form.TrackBarSplay.Value, form.TrackBarStretch.Value, form.TrackBarSkew.Value, form.TrackBarSpeed.Value})
            Assert.Equal(101, form.Timer2.Interval)
        End Using
    End Sub

End Class
