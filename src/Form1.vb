''' <summary>
''' Draws a set of concentric blue ellipses with a gray crosshair in the middle of the form, and
''' lets the user reshape them with track bars, buttons and clicks. The track bar ValueChanged
''' handlers copy each bar into a shared field. Form1_Paint reads those fields to size and place
''' every ellipse. Timer1 shows the fields in text boxes and repaints. When Timer2 is on, it steps
''' size, splay, stretch and skew up and down between their track bar limits. The label and text box
''' clicks pause, resume or reverse each of those motions.
''' </summary>
Public Class Form1

    Dim a As Double
    Dim b As Double
    Dim c As Double
    Dim J As Double
    Dim r As Integer
    Dim h As Double
    Dim w As Double

    
    'Cords for the X axis for the lines that form the Crosshair
    Dim x1 As Integer
    Dim y1 As Integer
    Dim x2 As Integer
    Dim y2 As Integer

    Dim xorigin As Double
    Dim yorigin As Double

    'takes user input
    Dim numcircles As Double
    Dim distbetcircles As Double


    'These need to be declared in this scopeto give access to all the procs....gives you 3 separate arrays(size 37)
    'next size for the different arrays
    Dim linedegrees(36) As Double
    Dim linespeed(36) As Double
    Dim lineband(36) As Double

    'Pie origin  origin of x and y
    Dim x As Double
    Dim y As Double

    '//These need to be declared in this scope to give access to all the procs
    Dim origin As System.Drawing.PointF
    Dim rect As System.Drawing.RectangleF
    Dim degrees As Double
    Dim linedeg(10, 10) As Double

    'These three variables are used to control the pie
    Dim direction As Single 'direction of pie
    Dim linedegcopy As Double 'copy of original degree of random array
    Dim splay, stretch, skew As Double 'multiplier to mess with pie
    Dim scaler As Double
    Dim zorder As Double
    Dim speed1 As Double
    ''' <summary>
    ''' Each value is added to its field once per Timer2 tick: +1 or -1 gives the direction, and 0
    ''' means that motion is paused by a label click.
    ''' </summary>
    Dim scaleradder As Single
    Dim stretchadder As Single
    Dim skewadder As Single
    Dim splayadder As Single
    Dim sizeadder As Single


    'Mem storage variables
    Dim Msplay As Double
    Dim Mstretch As Double
    Dim Mskew As Double
    Dim Mscaler As Double
    Dim Mzorder As Double
    Dim Mspeed As Double
    Dim sizeaddermem As Single
    Dim splayaddermem As Single
    Dim skewaddermem As Single
    Dim stretchaddermem As Single

    'AUto boost
    Dim turbo As Integer
    Dim boost As Single


    ''' <summary>
    ''' A double-click also raises Click first, so it toggles Panel1 once before Form1_DoubleClick
    ''' shows the info box.
    ''' </summary>
    Private Sub Form1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        If Panel1.Visible = True Then
            Panel1.Visible = False
        Else : Panel1.Visible = True
        End If
        TextBoxInfo.Visible = False

    End Sub

    Private Sub Form1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        TextBoxInfo.Visible = True

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Equal stretch and skew make the first shapes true circles; sizeadder -1 means automatic
        ' mode first shrinks the ellipse count.
        numcircles = 1
        distbetcircles = 1
        splay = 1
        degrees = 0
        direction = 0.1
        stretch = 50
        skew = 50
        degrees = 0
        scaler = 1
        zorder = 2
        speed1 = 25
        scaleradder = -1
        skewadder = 1
        stretchadder = 1
        splayadder = 1
        sizeadder = -1
        sizeaddermem = -1
        stretchaddermem = 1
        skewaddermem = 1
        splayaddermem = 1
        boost = 10

        Randomize()

    End Sub

    'sets up the pie chart to be drawn in thsi sub within the paint subroutine
    'variable h changes the vertical aspect of the pie(height), variable w changes the horizontal aspect of it(width)
    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        'Draws the crosshair
        'Uses the control system this time form is programmed in wiht brushes etc....
        x1 = x - numcircles * distbetcircles * splay     '//x-value
        y1 = y                                              '//y-value
        x2 = x + numcircles * distbetcircles * splay     '//x-value
        y2 = y                                              '//y-value
        e.Graphics.DrawLine(Pens.DarkGray, x1, y1, x2, y2)
        x1 = x
        y1 = y - numcircles * distbetcircles * splay
        x2 = x
        y2 = y + numcircles * distbetcircles * splay
        e.Graphics.DrawLine(Pens.DarkGray, x1, y1, x2, y2)


        'This loop draws the circles
        For a = 1 To numcircles


            '// Set width and height  make it a circle
            w = scaler / stretch * splay * a * skew
            h = scaler * stretch * splay * a / skew
            '// set the size of each circle
            rect.Width = w
            rect.Height = h


            '// draw each circle from the center
            x = Me.Width / 2
            y = Me.Height / 2
            '//center
            origin.X = x - w / zorder * scaler
            origin.Y = y - h / zorder * scaler
            '// Setup the rect struct ,puttng it all together now....
            '//the origin defines where the rectangle will be draen
            rect.Location = origin
            '//Actually draw the pie chart
            e.Graphics.DrawPie(Pens.Blue, rect, 0, 360)

        Next

    End Sub


    ''' <summary>
    ''' Copies the current fields into the text boxes, so values set directly by ZFix, Recall or
    ''' Timer2 show up here even when a track bar lags.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TextBoxSize.Text = numcircles.ToString
        TextBoxScale.Text = scaler.ToString
        TextBoxStretch.Text = stretch.ToString
        TextBoxSkew.Text = skew.ToString
        TextBoxZorder.Text = zorder.ToString
        TextBoxSplay.Text = splay.ToString
        TextBoxSpeed.Text = speed1.ToString
        ' Refresh repaints at once, so the animation rate follows Timer1's interval and not
        ' Timer2's.
        Me.Refresh()


    End Sub

    ''' <summary>
    ''' Each motion bounces between its track bar limits. Example: with skew at Maximum M and
    ''' skewadder +1, skew becomes M+1, is clamped back to M, and skewadder turns to -1, so skew
    ''' drops on the next tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        skew += skewadder
        If skew < TrackBarSkew.Minimum Then
            skew = TrackBarSkew.Minimum
            skewadder = 1
        End If
        If skew > TrackBarSkew.Maximum Then
            skew = TrackBarSkew.Maximum
            skewadder = -1
        End If
        ' The clamp runs before this assignment because TrackBar.Value rejects values outside
        ' Minimum..Maximum. The assignment raises ValueChanged, which writes the same value back
        ' into skew.
        TrackBarSkew.Value = skew

        stretch += stretchadder
        If stretch < TrackBarStretch.Minimum Then
            stretch = TrackBarStretch.Minimum
            stretchadder = 1
        End If
        If stretch > TrackBarStretch.Maximum Then
            stretch = TrackBarStretch.Maximum
            stretchadder = -1
        End If
        TrackBarStretch.Value = stretch


        ' scaler is only clamped here and its bar is not updated; scaleradder flips but is never
        ' added to scaler.
        If scaler < TrackBarScale.Minimum Then
            scaler = TrackBarScale.Minimum
            scaleradder = 1
        End If
        If scaler > TrackBarScale.Maximum Then
            scaler = TrackBarScale.Maximum
            scaleradder = -1
        End If

        splay += splayadder
        If splay < TrackBarSplay.Minimum Then
            splay = TrackBarSplay.Minimum
            splayadder = 1
        End If
        If splay > TrackBarSplay.Maximum Then
            splay = TrackBarSplay.Maximum
            splayadder = -1
        End If
        TrackBarSplay.Value = splay

        numcircles += sizeadder
        If numcircles < TrackBarSize.Minimum Then
            numcircles = TrackBarSize.Minimum
            sizeadder = 1
        End If
        If numcircles > TrackBarSize.Maximum Then
            numcircles = TrackBarSize.Maximum
            sizeadder = -1
        End If
        TrackBarSize.Value = numcircles
        ' Setting the speed bar is how speed1 changes made by ZFix or Recall reach
        ' Timer2.Interval. ValueChanged, and so the interval handler, runs only when the value
        ' actually differs.
        TrackBarSpeed.Value = speed1

    End Sub

    ' gets the value from the trackbar and uses it to apply changes to the pie chart
    Private Sub TrackBarSize_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarSize.ValueChanged

        numcircles = TrackBarSize.Value

    End Sub

    Private Sub TrackBarScale_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarScale.ValueChanged
        scaler = TrackBarScale.Value

    End Sub

    Private Sub TrackBarStretch_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarStretch.ValueChanged
        stretch = TrackBarStretch.Value

    End Sub

    Private Sub TrackBarSkew_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarSkew.ValueChanged
        skew = TrackBarSkew.Value

    End Sub

    Private Sub TrackBarZorder_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarZorder.ValueChanged

        zorder = TrackBarZorder.Value

    End Sub

    Private Sub TrackBarSplay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarSplay.ValueChanged
        splay = TrackBarSplay.Value

    End Sub

    Private Sub TrackBarSpeed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarSpeed.ValueChanged
        speed1 = TrackBarSpeed.Value
        ' Example: speed1 25 gives 501 - 250 = 251 ms and speed1 50 gives 1 ms. Any speed above 50
        ' would give an interval of 0 or less, which Timer does not accept.
        Timer2.Interval = 501 - speed1 * 10
    End Sub

    Private Sub ZFix_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZFix.Click
        ' Setting zorder to 2*scaler makes the paint's origin x - w/2, so the rings center at any
        ' scale. skew = stretch turns them back into circles.
        zorder = scaler * 2
        TrackBarZorder.Value = zorder
        skew = stretch
        ' numcircles, splay and speed1 are set directly; their bars pick up the new values on the
        ' next Timer2 tick.
        numcircles = 100
        splay = 10
        speed1 = 50
        ' Once a paused motion is resumed by its label, it moves upward.
        sizeaddermem = 1
        stretchaddermem = 1
        skewaddermem = 1
        splayaddermem = 1


    End Sub

    ''' <summary>
    ''' Toggles automatic animation; green labels mark the motions Timer2 drives, and red on the
    ''' button means it is off.
    ''' </summary>
    Private Sub AutoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoButton.Click
        If Timer2.Enabled = False Then
            Timer2.Enabled = True
            AutoButton.ForeColor = Color.GreenYellow
            Sizelabel.ForeColor = Color.GreenYellow
            Splaylabel.ForeColor = Color.GreenYellow
            Stretchlabel.ForeColor = Color.GreenYellow
            Skewlabel.ForeColor = Color.GreenYellow

        Else
            Timer2.Enabled = False
            AutoButton.ForeColor = Color.Red
            Sizelabel.ForeColor = Color.White
            Splaylabel.ForeColor = Color.White
            Stretchlabel.ForeColor = Color.White
            Skewlabel.ForeColor = Color.White

        End If

    End Sub

    ''' <summary>
    ''' Only these six values are saved, not numcircles or the motion directions.
    ''' </summary>
    Private Sub Memory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Memory.Click
        Msplay = splay
        Mstretch = stretch
        Mskew = skew
        Mscaler = scaler
        Mzorder = zorder
        Mspeed = speed1
    End Sub

    ''' <summary>
    ''' Before any Memory click, all six snapshot fields are 0, so this sets the six values to 0.
    ''' </summary>
    Private Sub Recall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recall.Click
        splay = Msplay
        stretch = Mstretch
        skew = Mskew
        scaler = Mscaler
        zorder = Mzorder
        speed1 = Mspeed
    End Sub

    ''' <summary>
    ''' Puts zorder back to 2, which centers the rings only while scaler is 1.
    ''' </summary>
    Private Sub ZFix_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZFix.DoubleClick
        zorder = 2
    End Sub

    Private Sub Sizelabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sizelabel.Click
        ' False converts to 0 here. A paused motion resumes with its saved direction; a running
        ' one saves its direction and stops, shown in red. Splay, stretch and skew use the same
        ' pattern below.
        If sizeadder = False Then
            sizeadder = sizeaddermem
            Sizelabel.ForeColor = Color.GreenYellow

        Else
            sizeaddermem = sizeadder
            sizeadder = False
            Sizelabel.ForeColor = Color.Red
        End If

    End Sub

    Private Sub Splaylabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Splaylabel.Click
        If splayadder = False Then
            splayadder = splayaddermem
            Splaylabel.ForeColor = Color.GreenYellow

        Else
            splayaddermem = splayadder
            splayadder = False
            Splaylabel.ForeColor = Color.Red
        End If


    End Sub

    Private Sub Stretchlabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stretchlabel.Click
        If stretchadder = False Then
            stretchadder = stretchaddermem
            Stretchlabel.ForeColor = Color.GreenYellow

        Else
            stretchaddermem = stretchadder
            stretchadder = False
            Stretchlabel.ForeColor = Color.Red


        End If


    End Sub

    Private Sub Skewlabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Skewlabel.Click
        If skewadder = False Then
            skewadder = skewaddermem
            Skewlabel.ForeColor = Color.GreenYellow

        Else
            skewaddermem = skewadder
            skewadder = False
            Skewlabel.ForeColor = Color.Red

        End If


    End Sub


    Private Sub TextBoxSize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxSize.MouseClick

        ' Reverses the size motion on the next Timer2 tick. A paused adder stays 0, because -0 is
        ' 0.
        sizeadder = -sizeadder

    End Sub


    Private Sub TextBoxSplay_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxSplay.MouseClick

        splayadder = -splayadder

    End Sub

    Private Sub TextBoxStretch_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxStretch.MouseClick


        stretchadder = -stretchadder

    End Sub


    Private Sub TextBoxSkew_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxSkew.MouseClick

        skewadder = -skewadder

    End Sub

    Private Sub TextBoxInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxInfo.Click

        ' Hides the box again after Form1_DoubleClick showed it.
        TextBoxInfo.Visible = False

    End Sub

   
End Class
