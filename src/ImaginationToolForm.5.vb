' Backs a form's input and calculation handlers. Key filters limit several text boxes to digits,
' Backspace and Enter. Key-up handlers keep a quotient field in step with its two inputs. Paired
' on/off buttons set flags b0 to b8, recolour the pair and call DIP. CalculateAngle splits a
' weight between two ropes, draws them and fills the result labels, and four buttons step its
' angles by one degree. A load is spread across a table with fixed factors, and an offset
' subtraction passes an index to colors.
Partial Public Class ImaginationToolForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes TXT_a2 as TXT_w2 / TXT_v2 after every key release. Both fields must pass
    ''' IsNumeric, so an empty box leaves TXT_a2 unchanged. Double division never throws, so a zero
    ''' in TXT_v2 shows Infinity, or NaN for 0/0.
    ''' </summary>
    Private Sub TXT_w2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXT_w2.KeyUp
        If IsNumeric(TXT_v2.Text) = True And IsNumeric(TXT_w2.Text) = True Then

            TXT_a2.Text = CStr(CDbl(TXT_w2.Text) / CDbl(TXT_v2.Text))

        End If
    End Sub

    ''' <summary>
    ''' ChrW(48) to ChrW(57) are '0' to '9'. Every other key except Backspace and Enter is
    ''' swallowed, so typing gives only non-negative whole numbers with no decimal point or minus
    ''' sign.
    ''' </summary>
    Private Sub TXT_w3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXT_w3.KeyPress
        If (e.KeyChar < ChrW(48) Or e.KeyChar > ChrW(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> ControlChars.Cr Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' TXT_v3 is TXT_w3 / TXT_A3. This same formula also runs on TXT_A3's key-up, so a change in
    ''' either input refreshes the result.
    ''' </summary>
    Private Sub TXT_w3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXT_w3.KeyUp
        If IsNumeric(TXT_w3.Text) = True And IsNumeric(TXT_A3.Text) = True Then
            TXT_v3.Text = CStr(CDbl(TXT_w3.Text) / CDbl(TXT_A3.Text))
        End If
    End Sub
    Private Sub TXT_A3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXT_A3.KeyPress
        If (e.KeyChar < ChrW(48) Or e.KeyChar > ChrW(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> ControlChars.Cr Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors TXT_w3_KeyUp, so editing the divisor also updates TXT_v3. For example, 120 in TXT_w3
    ''' and 4 in TXT_A3 gives 30.
    ''' </summary>
    Private Sub TXT_A3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXT_A3.KeyUp
        If IsNumeric(TXT_w3.Text) = True And IsNumeric(TXT_A3.Text) = True Then
            TXT_v3.Text = CStr(CDbl(TXT_w3.Text) / CDbl(TXT_A3.Text))
        End If
    End Sub

    ''' <summary>
    ''' Only digits are accepted, so BTN_calc_evenload always multiplies a non-negative whole
    ''' number.
    ''' </summary>
    Private Sub TXT_evenload_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXT_evenload.KeyPress
        If (e.KeyChar < ChrW(48) Or e.KeyChar > ChrW(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> ControlChars.Cr Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each off button turns itself green and resets its on partner to the system colour, so only
    ''' one of the pair looks selected. It then clears its flag before calling DIP, so DIP reads the
    ''' new value.
    ''' </summary>
    Private Sub BTN_off0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_off0.Click
        BTN_on0.BackColor = System.Drawing.SystemColors.Control
        BTN_off0.BackColor = System.Drawing.Color.Green
        b0 = False
        Call DIP()
    End Sub


    Private Sub BTN_off1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_off1.Click
        BTN_on1.BackColor = System.Drawing.SystemColors.Control
        BTN_off1.BackColor = System.Drawing.Color.Green
        b1 = False
        Call DIP()
    End Sub

    Private Sub BTN_off2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_off2.Click
        BTN_on2.BackColor = System.Drawing.SystemColors.Control
        BTN_off2.BackColor = System.Drawing.Color.Green
        b2 = False
        Call DIP()
    End Sub


    Private Sub BTN_off3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_off3.Click
        BTN_on3.BackColor = System.Drawing.SystemColors.Control
        BTN_off3.BackColor = System.Drawing.Color.Green
        b3 = False
        Call DIP()
    End Sub


    Private Sub BTN_off4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_off4.Click
        BTN_on4.BackColor = System.Drawing.SystemColors.Control
        BTN_off4.BackColor = System.Drawing.Color.Green
        b4 = False
        Call DIP()
    End Sub


    Private Sub BTN_off5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_off5.Click
        BTN_on5.BackColor = System.Drawing.SystemColors.Control
        BTN_off5.BackColor = System.Drawing.Color.Green
        b5 = False
        Call DIP()
    End Sub

    Private Sub BTN_off6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_off6.Click
        BTN_on6.BackColor = System.Drawing.SystemColors.Control
        BTN_off6.BackColor = System.Drawing.Color.Green
        b6 = False
        Call DIP()
    End Sub

    Private Sub BTN_off7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_off7.Click
        BTN_on7.BackColor = System.Drawing.SystemColors.Control
        BTN_off7.BackColor = System.Drawing.Color.Green
        b7 = False
        Call DIP()
    End Sub

    Private Sub BTN_off8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_off8.Click
        BTN_on8.BackColor = System.Drawing.SystemColors.Control
        BTN_off8.BackColor = System.Drawing.Color.Green
        b8 = False
        Call DIP()
    End Sub

    ''' <summary>
    ''' Each on button is the mirror of its off button: it turns green, sets its flag to True and
    ''' then calls DIP.
    ''' </summary>
    Private Sub BTN_on0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_on0.Click
        BTN_on0.BackColor = System.Drawing.Color.Green
        BTN_off0.BackColor = System.Drawing.SystemColors.Control
        b0 = True
        Call DIP()
    End Sub
    Private Sub BTN_on1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_on1.Click
        BTN_on1.BackColor = System.Drawing.Color.Green
        BTN_off1.BackColor = System.Drawing.SystemColors.Control
        b1 = True
        Call DIP()
    End Sub

    Private Sub BTN_on2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_on2.Click
        BTN_on2.BackColor = System.Drawing.Color.Green
        BTN_off2.BackColor = System.Drawing.SystemColors.Control
        b2 = True
        Call DIP()
    End Sub

    Private Sub BTN_on3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_on3.Click
        BTN_on3.BackColor = System.Drawing.Color.Green
        BTN_off3.BackColor = System.Drawing.SystemColors.Control
        b3 = True
        Call DIP()
    End Sub

    Private Sub BTN_on4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_on4.Click
        BTN_on4.BackColor = System.Drawing.Color.Green
        BTN_off4.BackColor = System.Drawing.SystemColors.Control
        b4 = True
        Call DIP()
    End Sub

    Private Sub BTN_on5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_on5.Click
        BTN_on5.BackColor = System.Drawing.Color.Green
        BTN_off5.BackColor = System.Drawing.SystemColors.Control
        b5 = True
        Call DIP()
    End Sub

    Private Sub BTN_on6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_on6.Click
        BTN_on6.BackColor = System.Drawing.Color.Green
        BTN_off6.BackColor = System.Drawing.SystemColors.Control
        b6 = True
        Call DIP()
    End Sub

    Private Sub BTN_on7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_on7.Click
        BTN_on7.BackColor = System.Drawing.Color.Green
        BTN_off7.BackColor = System.Drawing.SystemColors.Control
        b7 = True
        Call DIP()
    End Sub
    Private Sub BTN_on8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_on8.Click
        BTN_on8.BackColor = System.Drawing.Color.Green
        BTN_off8.BackColor = System.Drawing.SystemColors.Control
        b8 = True
        Call DIP()
    End Sub

    ''' <summary>
    ''' Runs the same guarded calculation that the angle step buttons trigger.
    ''' </summary>
    Private Sub BTN_calculateWeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_calculateWeight.Click
        Call CalculateAngle()
    End Sub


    ''' <summary>
    ''' Does nothing unless the weight and both angles parse. Results are written as text, and the
    ''' second rope's force is read back from that text, so the order of steps matters.
    ''' </summary>
    Private Sub CalculateAngle()
        If IsNumeric(TXT_w.Text) = True And IsNumeric(TXT_angle1.Text) = True And IsNumeric(TXT_angle2.Text) = True Then
            ' Flushes any pending paint before the bitmap is drawn on directly.
            DrawBridle.Update()
            ' Draws into the bitmap already held by DrawBridle.Image. That image must be a Bitmap,
            ' or the cast or Graphics.FromImage fails.
            Dim b As Bitmap = CType(DrawBridle.Image, Bitmap)
            Dim D1x As Double
            Dim D2x As Double
            Dim D1y As Double
            Dim D2y As Double
            Dim g2D As Graphics = Graphics.FromImage(b)
            ' Vertical balance gives W1·sin a1 + W2·sin a2 = W, and horizontal balance gives
            ' W1·cos a1 = W2·cos a2. Substituting W2 gives this result. With W = 100 and both
            ' angles 45°, the divisor is 0.7071 + 1·0.7071 = 1.4142, so W1 = 70.71. As a2 nears
            ' 90° the cosine ratio grows without bound.
            LBL_W1.Text = CStr(CDbl(TXT_w.Text) / ((Math.Sin(CDbl(TXT_angle1.Text) * Math.PI / 180)) + (Math.Cos(CDbl(TXT_angle1.Text) * Math.PI / 180) / Math.Cos(CDbl(TXT_angle2.Text) * Math.PI / 180) * Math.Sin(CDbl(TXT_angle2.Text) * Math.PI / 180)))) ' krachtenparalellogram

            ' The horizontal balance gives W2 = W1·cos a1 / cos a2. It parses LBL_W1's displayed
            ' text, so the value round-trips through a string. Equal angles give W2 = W1.
            LBL_w2.Text = CStr((CDbl(LBL_W1.Text) * Math.Cos(CDbl(TXT_angle1.Text) * Math.PI / 180)) / Math.Cos(CDbl(TXT_angle2.Text) * Math.PI / 180))
            ' The +70 and −70 cancel. Because only (180 − a1) is scaled to radians, the sine term
            ' is cos(180° − a1) = −cos a1, so D1x = centre − 100·cos a1. For a1 = 30°, that is
            ' 86.6 px left of centre.
            D1x = (DrawBridle.Width / 2) + 70 - (70 - Math.Sin((Math.PI / 2) - ((180 - CDbl(TXT_angle1.Text))) * (Math.PI / 180)) * 100) '90 graden verdraaid losse touw
            ' sin(180° − a1) equals sin a1, so the end point sits 100·sin a1 px above centre. For
            ' a1 = 30°, that is 50 px up.
            D1y = (DrawBridle.Height / 2) - (Math.Sin((180 - CDbl(TXT_angle1.Text)) * (Math.PI / 180)) * 100)
            ' Here the sine term is cos a2, so the second end point lies 100·cos a2 px to the
            ' right of centre, giving a mirror image of the first rope.
            D2x = (DrawBridle.Width / 2) + 70 - (70 - Math.Sin((Math.PI / 2) - (CDbl(TXT_angle2.Text)) * (Math.PI / 180)) * 100) '90 graden verdraaid stevige touw
            D2y = (DrawBridle.Height / 2) - (Math.Sin((CDbl(TXT_angle2.Text)) * (Math.PI / 180)) * 100)
            ' Clears the whole bitmap so the previous pair of lines disappears before the new ones
            ' are drawn.
            g2D.Clear(Color.White)
            ' Both lines start at the fixed pixel (89, 88), while their ends are placed relative
            ' to the control's centre. The drawing meets at the centre only when the control's
            ' half-size matches that pixel.
            g2D.DrawLine(myPen, 89, 88, CInt(D1x), CInt(D1y))
            g2D.DrawLine(myPen, 89, 88, CInt(D2x), CInt(D2y))
            Label8.Text = TXT_angle1.Text
            Label6.Text = TXT_angle1.Text
            Label2.Text = TXT_angle1.Text
            Label10.Text = LBL_W1.Text

            Label7.Text = TXT_angle2.Text
            Label9.Text = TXT_angle2.Text
            Label3.Text = TXT_angle2.Text
            Label11.Text = LBL_w2.Text

            ' The third angle of the triangle is 180 − a1 − a2, rounded by CInt. It overwrites the
            ' shared Angle field that the step buttons use as a scratch value.
            Angle = CInt(180 - CDbl(TXT_angle1.Text) - CDbl(TXT_angle2.Text))
            Label12.Text = CStr(Angle)
            Label13.Text = CStr(Angle)
            g2D.Dispose()
            ' The Image reference itself has not changed, so Refresh is needed for the control to
            ' repaint the altered bitmap.
            DrawBridle.Refresh()
        End If
    End Sub


    ''' <summary>
    ''' Adds one degree to angle 1 and redraws. It checks all three fields so CalculateAngle's guard
    ''' will pass. Nothing limits the angle, so repeated clicks can pass 180 or, from Button4, go
    ''' below 0.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If IsNumeric(TXT_w.Text) = True And IsNumeric(TXT_angle1.Text) = True And IsNumeric(TXT_angle2.Text) = True Then
            Angle = CInt(CDbl(TXT_angle1.Text) + 1)
            TXT_angle1.Text = CStr(Angle)
            Call CalculateAngle()

        End If
    End Sub

    ''' <summary>
    ''' Subtracts one degree from angle 1, using Angle only as a temporary holder before the
    ''' recalculation.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If IsNumeric(TXT_w.Text) = True And IsNumeric(TXT_angle1.Text) = True And IsNumeric(TXT_angle2.Text) = True Then

            Angle = CInt(CDbl(TXT_angle1.Text) - 1)
            TXT_angle1.Text = CStr(Angle)
            Call CalculateAngle()
        End If
    End Sub

    ''' <summary>
    ''' Adds one degree to angle 2 and redraws.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If IsNumeric(TXT_w.Text) = True And IsNumeric(TXT_angle1.Text) = True And IsNumeric(TXT_angle2.Text) = True Then

            Angle = CInt(CDbl(TXT_angle2.Text) + 1)
            TXT_angle2.Text = CStr(Angle)
            Call CalculateAngle()
        End If
    End Sub

    ''' <summary>
    ''' Subtracts one degree from angle 2 and redraws.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If IsNumeric(TXT_w.Text) = True And IsNumeric(TXT_angle1.Text) = True And IsNumeric(TXT_angle2.Text) = True Then

            Angle = CInt(CDbl(TXT_angle2.Text) - 1)
            TXT_angle2.Text = CStr(Angle)
            Call CalculateAngle()
        End If
    End Sub

    Private Sub BTN_calc_evenload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_calc_evenload.Click
        ' change data table
        If IsNumeric(TXT_evenload.Text) = True Then
            ' Each row n splits the load into n shares with fixed factors that are symmetric end
            ' to end. Each row adds to 1, except the three-way row, which adds to 1.001. A load of
            ' 100 gives 18.8, 62.5 and 18.8 in that row.
            TXT_evenLoad12.Text = CStr(0.5 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad22.Text = CStr(0.5 * CDbl(TXT_evenload.Text))
            TXT_evenLoad13.Text = CStr(0.188 * CDbl(TXT_evenload.Text))
            TXT_evenLoad23.Text = CStr(0.625 * CDbl(TXT_evenload.Text))
            TXT_evenLoad33.Text = CStr(0.188 * CDbl(TXT_evenload.Text))
            TXT_evenLoad14.Text = CStr(0.133 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad24.Text = CStr(0.367 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad34.Text = CStr(0.367 * CDbl(TXT_evenload.Text))
            TXT_evenLoad44.Text = CStr(0.133 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad15.Text = CStr(0.098 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad25.Text = CStr(0.286 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad35.Text = CStr(0.232 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad45.Text = CStr(0.286 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad55.Text = CStr(0.098 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad16.Text = CStr(0.079 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad26.Text = CStr(0.226 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad36.Text = CStr(0.195 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad46.Text = CStr(0.195 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad56.Text = CStr(0.226 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad66.Text = CStr(0.079 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad17.Text = CStr(0.066 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad27.Text = CStr(0.189 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad37.Text = CStr(0.16 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad47.Text = CStr(0.17 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad57.Text = CStr(0.16 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad67.Text = CStr(0.189 * CDbl(TXT_evenload.Text))
            TXT_EvenLoad77.Text = CStr(0.066 * CDbl(TXT_evenload.Text))

        End If
    End Sub

    ''' <summary>
    ''' Digits only, so the angles typed here are always whole degrees.
    ''' </summary>
    Private Sub TXT_angle1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXT_angle1.KeyPress
        If (e.KeyChar < ChrW(48) Or e.KeyChar > ChrW(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> ControlChars.Cr Then
            e.Handled = True
        End If

    End Sub
    Private Sub TXT_angle2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXT_angle2.KeyPress
        If (e.KeyChar < ChrW(48) Or e.KeyChar > ChrW(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> ControlChars.Cr Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' The weight box accepts digits only, so CalculateAngle always gets a non-negative whole
    ''' number for W.
    ''' </summary>
    Private Sub TXT_w_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXT_w.KeyPress
        If (e.KeyChar < ChrW(48) Or e.KeyChar > ChrW(57)) And e.KeyChar <> ControlChars.Back And e.KeyChar <> ControlChars.Cr Then
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' All three fields must parse before anything changes. After that, TXT_FixNr is decremented
    ''' even if the later range check rejects the address.
    ''' </summary>
    Private Sub BTN_offsetMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_offsetMinus.Click
        If IsNumeric(TXT_Offset.Text) = True And IsNumeric(TXT_FixNr.Text) = True And IsNumeric(TXT_Dip.Text) = True Then
            TXT_FixNr.Text = CStr(CDbl(TXT_FixNr.Text) - 1)
            ' Clamps at zero. For example, 0 becomes −1, which is then reset to "0".
            If CDbl(TXT_FixNr.Text) < 0 Then TXT_FixNr.Text = "0"


            ' CInt rounds the parsed value, so the range test and the colors index use whole
            ' numbers.
            NR = CInt(TXT_Dip.Text)
            NR_offset = CInt(TXT_Offset.Text)
            ' The address must lie in 0–512 and must stay in 0–511 after subtracting the
            ' offset. For example, 100 with offset 12 gives 88, while 5 with offset 12 is
            ' rejected.
            If NR >= 0 And NR <= 512 And NR - NR_offset >= 0 And NR - NR_offset < 512 Then
                NR = NR - NR_offset
                ' colors receives the offset-adjusted index, which the test above keeps between 0
                ' and 511.
                colors(NR)
            Else
                MsgBox("The following: " & TXT_Offset.Text & " is out of bound")
            End If
        Else
            ' Shows TXT_Offset's text whichever of the three fields failed IsNumeric.
            MsgBox("The following: " & TXT_Offset.Text & "  is not legal")
        End If
    End Sub


End Class
