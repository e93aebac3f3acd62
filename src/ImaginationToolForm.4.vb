' Drives a nine-switch DIP panel from an address in 0 to 511. The Dip button, the offset button,
' the arrow keys and Enter each feed an address into colors, which splits it into bits, paints
' each switch's on or off button green and stores each bit in the flags b0 to b8. DIP works the
' other way, rebuilding the address from those flags into number, NR and the text box. NR is
' shared between handlers as the last address used, and colors writes its argument back into
' TXT_Dip, so the box and the panel stay in step. Separate key handlers on the v, a and w boxes
' accept only digits and keep w1 = v1 × a1 and a2 = w2 / v2.
Partial Public Class ImaginationToolForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the typed address before anything is shown, so colors only ever gets a value in 0 to
    ''' 511.
    ''' </summary>
    Private Sub BTN_Dip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Dip.Click
        If IsNumeric(TXT_Dip.Text) Then
            ' IsNumeric also accepts fractional text such as 12.5, which this conversion rounds to
            ' a whole number.
            NR = CType(TXT_Dip.Text, Integer)
            If NR >= 0 And NR < 512 Then
                Call colors(NR)
            Else
                MsgBox("The following: " & TXT_Dip.Text & " is out of bound")
            End If
        Else
            MsgBox("The following: " & TXT_Dip.Text & "  is not legal")
        End If
    End Sub
    ''' <summary>
    ''' Decomposes the address greedily from the highest bit (256) down to the lowest (1), so every
    ''' switch gets both buttons recolored and its flag set on each call. Callers keep number in 0
    ''' to 511, so nine bits cover it and number1 reaches 0 at the end.
    ''' </summary>
    Private Sub colors(ByVal number As Integer)
        Dim number1 As Integer
        number1 = number
        ' Example: 300 sets bit 8 and leaves 44, then 32 sets bit 5 and leaves 12, 8 sets bit 3
        ' and leaves 4, and 4 sets bit 2, so switches 8, 5, 3 and 2 are on.
        If number1 >= 256 Then
            BTN_on8.BackColor = Color.Green
            BTN_off8.BackColor = SystemColors.Control
            number1 = number1 - 256
            b8 = True
        Else
            BTN_on8.BackColor = SystemColors.Control
            BTN_off8.BackColor = Color.Green
            b8 = False
        End If

        If number1 >= 128 Then
            BTN_on7.BackColor = Color.Green
            BTN_off7.BackColor = SystemColors.Control
            number1 = number1 - 128
            b7 = True
        Else
            BTN_on7.BackColor = SystemColors.Control
            BTN_off7.BackColor = Color.Green
            b7 = False
        End If

        If number1 >= 64 Then
            BTN_on6.BackColor = Color.Green
            BTN_off6.BackColor = SystemColors.Control
            number1 = number1 - 64
            b6 = True
        Else
            BTN_on6.BackColor = SystemColors.Control
            BTN_off6.BackColor = Color.Green
            b6 = False
        End If

        If number1 >= 32 Then
            BTN_on5.BackColor = Color.Green
            BTN_off5.BackColor = SystemColors.Control
            number1 = number1 - 32
            b5 = True
        Else
            BTN_on5.BackColor = SystemColors.Control
            BTN_off5.BackColor = Color.Green
            b5 = False
        End If

        If number1 >= 16 Then
            BTN_on4.BackColor = Color.Green
            BTN_off4.BackColor = SystemColors.Control
            number1 = number1 - 16
            b4 = True
        Else
            BTN_on4.BackColor = SystemColors.Control
            BTN_off4.BackColor = Color.Green
            b4 = False
        End If

        If number1 >= 8 Then
            BTN_on3.BackColor = Color.Green
            BTN_off3.BackColor = SystemColors.Control
            number1 = number1 - 8
            b3 = True
        Else
            BTN_on3.BackColor = SystemColors.Control
            BTN_off3.BackColor = Color.Green
            b3 = False
        End If

        If number1 >= 4 Then
            BTN_on2.BackColor = Color.Green
            BTN_off2.BackColor = SystemColors.Control
            number1 = number1 - 4
            b2 = True
        Else
            BTN_on2.BackColor = SystemColors.Control
            BTN_off2.BackColor = Color.Green
            b2 = False
        End If

        If number1 >= 2 Then
            BTN_on1.BackColor = Color.Green
            BTN_off1.BackColor = SystemColors.Control
            number1 = number1 - 2
            b1 = True
        Else
            BTN_on1.BackColor = SystemColors.Control
            BTN_off1.BackColor = Color.Green
            b1 = False
        End If
        If number1 >= 1 Then
            BTN_on0.BackColor = Color.Green
            BTN_off0.BackColor = SystemColors.Control
            number1 = number1 - 1
            b0 = True
        Else
            BTN_on0.BackColor = SystemColors.Control
            BTN_off0.BackColor = Color.Green
            b0 = False
        End If
        ' The untouched argument is written back, not number1, which is 0 by now.
        TXT_Dip.Text = CType(number, String)
    End Sub

    ''' <summary>
    ''' Shifts the current address by the offset and shows the result. TXT_FixNr counts up by one on
    ''' each click where all three boxes are numeric, even when the shifted address is then
    ''' rejected.
    ''' </summary>
    Private Sub BTN_Offset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Offset.Click
        If IsNumeric(TXT_Offset.Text) And IsNumeric(TXT_FixNr.Text) And IsNumeric(TXT_Dip.Text) Then
            TXT_FixNr.Text = CType(CType(TXT_FixNr.Text, Double) + 1, String)
            ' A counter that was below -1 still ends up negative after the increment, so it is
            ' reset to 0 here.
            If CType(TXT_FixNr.Text, Double) < 0 Then TXT_FixNr.Text = "0"
            NR = CType(TXT_Dip.Text, Integer)
            NR_offset = CType(TXT_Offset.Text, Integer)
            ' Only the shifted address must land in 0 to 511: from 500, an offset of 11 gives 511
            ' and is shown, while 12 gives 512 and is rejected; from 3, an offset of -5 is
            ' rejected.
            If NR >= 0 And NR <= 512 And (NR + NR_offset) < 512 And (NR + NR_offset) >= 0 Then
                NR = NR + NR_offset
                Call colors(NR)
            Else
                MsgBox("The following: " & TXT_Offset.Text & " is out of bound")
            End If
        Else
            MsgBox("The following: " & TXT_Offset.Text & "  is not legal")
        End If
    End Sub

    ''' <summary>
    ''' Both picture boxes must already hold a Bitmap, since Graphics.FromImage draws into the image
    ''' object itself; each Graphics is disposed once its drawing is done.
    ''' </summary>
    Private Sub DipSwitchForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim img1 As Bitmap
        Dim g1 As Graphics
        Dim img2 As Bitmap
        Dim g2 As Graphics

        img1 = CType(Me.DrawBridle.Image, Bitmap)
        g1 = Graphics.FromImage(img1)
        g1.Clear(Color.White)
        g1.Dispose()

        img2 = CType(Me.BridleSchematic.Image, Bitmap)
        g2 = Graphics.FromImage(img2)
        g2.Clear(Color.White)

        ' The figure is fixed: two lines fan out from (119, 75) to the top corners (5, 10) and
        ' (235, 10), a short horizontal bar crosses that point, and two short ticks run inward
        ' from the corners.
        g2.DrawLine(myPen2, 119, 75, 5, 10)
        g2.DrawLine(myPen2, 119, 75, 235, 10)
        g2.DrawLine(myPen2, 119, 75, 100, 75)
        g2.DrawLine(myPen2, 119, 75, 139, 75)
        g2.DrawLine(myPen2, 5, 10, 25, 10)
        g2.DrawLine(myPen2, 235, 10, 215, 10)
        g2.Dispose()

        TXT_Dip.Text = "0"
        TXT_Offset.Text = "0"
        ' Starting at 0 turns every switch off and sets all nine flags to False.
        Call colors(0)
    End Sub
    ''' <summary>
    ''' The reverse of colors: each set flag adds its bit weight, so b8, b5, b3 and b2 give 256 + 32
    ''' + 8 + 4 = 300.
    ''' </summary>
    Private Sub DIP()
        number = 0
        If b8 = True Then number = number + 256
        If b7 = True Then number = number + 128
        If b6 = True Then number = number + 64
        If b5 = True Then number = number + 32
        If b4 = True Then number = number + 16
        If b3 = True Then number = number + 8
        If b2 = True Then number = number + 4
        If b1 = True Then number = number + 2
        If b0 = True Then number = number + 1
        ' NR guards the arrow keys, so it follows the address the switches now show.
        NR = number
        TXT_Dip.Text = CType(number, String)
    End Sub
    ''' <summary>
    ''' NR is first read from TXT_Dip, so each arrow steps the address the box shows, and a box that
    ''' holds no address in 0 to 511 takes no step. The guards keep results in 0 to 511: Up stops at
    ''' 511, Right stops at 510 from 500, and Left stops at 0 from 10.
    ''' </summary>
    Private Sub DipSwitchForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' AndAlso matters here: the Integer conversions run only after IsNumeric has passed, so
        ' text such as "abc" never reaches them.
        If IsNumeric(TXT_Dip.Text) AndAlso CType(TXT_Dip.Text, Integer) >= 0 AndAlso CType(TXT_Dip.Text, Integer) < 512 Then
            NR = CType(TXT_Dip.Text, Integer)
        ElseIf e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If
        If e.KeyCode = Keys.Up Then
            If NR < 511 Then
                NR = NR + 1
                TXT_Dip.Text = CType(NR, String)
                Call colors(NR)
            End If
        End If
        If e.KeyCode = Keys.Down Then
            If NR > 0 Then
                NR = NR - 1
                TXT_Dip.Text = CType(NR, String)
                Call colors(NR)
            End If
        End If
        If e.KeyCode = Keys.Left Then
            If NR > 9 Then
                NR = NR - 10
                TXT_Dip.Text = CType(NR, String)
                Call colors(NR)
            End If
        End If
        If e.KeyCode = Keys.Right Then
            If NR < 501 Then
                NR = NR + 10
                TXT_Dip.Text = CType(NR, String)
                Call colors(NR)
            End If
        End If
        ' Enter validates the typed address the same way as BTN_Dip_Click.
        If e.KeyCode = Keys.Enter Then
            If IsNumeric(TXT_Dip.Text) Then
                NR = CType(TXT_Dip.Text, Integer)
                If NR >= 0 And NR < 512 Then
                    Call colors(NR)
                Else
                    MsgBox("The following: " & TXT_Dip.Text & " is out of bound")
                End If
            Else
                MsgBox("The following: " & TXT_Dip.Text & "  is not legal")
            End If
        End If
    End Sub

    Private Sub TXT_v1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXT_v1.KeyPress
        ' Handled = True drops every character but digits, Backspace and Enter, so a minus sign or
        ' decimal point can't be typed here.
        If (e.KeyChar < "0" Or e.KeyChar > "9") And Not e.KeyChar = vbBack And Not _
             e.KeyChar = vbCr Then
            e.Handled = True
        End If
    End Sub
    Private Sub TXT_v1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXT_v1.KeyUp
        ' Both boxes are recomputed on every key release, so the product follows each digit typed
        ' or erased in either box.
        If IsNumeric(TXT_v1.Text) And IsNumeric(TXT_a1.Text) Then
            TXT_w1.Text = CType(CType(TXT_v1.Text, Double) * CType(TXT_a1.Text, Double), String)
        End If
    End Sub
    Private Sub TXT_a1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXT_a1.KeyPress
        If (e.KeyChar < "0" Or e.KeyChar > "9") And Not e.KeyChar = vbBack And Not _
             e.KeyChar = vbCr Then
            e.Handled = True
        End If
    End Sub
    Private Sub TXT_a1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXT_a1.KeyUp
        If IsNumeric(TXT_v1.Text) And IsNumeric(TXT_a1.Text) Then
            TXT_w1.Text = CType(CType(TXT_v1.Text, Double) * CType(TXT_a1.Text, Double), String)
        End If
    End Sub
    Private Sub TXT_v2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXT_v2.KeyPress
        If (e.KeyChar < "0" Or e.KeyChar > "9") And Not e.KeyChar = vbBack And Not _
             e.KeyChar = vbCr Then
            e.Handled = True
        End If
    End Sub
    Private Sub TXT_v2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXT_v2.KeyUp
        If IsNumeric(TXT_v2.Text) And IsNumeric(TXT_w2.Text) Then
            ' Only key releases in the v2 box trigger the recalculation. A v2 of 0 gives an
            ' infinite or NaN result in Double arithmetic rather than an exception.
            TXT_a2.Text = CType(CType(TXT_w2.Text, Double) / CType(TXT_v2.Text, Double), String)
        End If
    End Sub
    Private Sub TXT_w2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TXT_w2.KeyPress
        If (e.KeyChar < "0" Or e.KeyChar > "9") And Not e.KeyChar = vbBack And Not _
             e.KeyChar = vbCr Then
            e.Handled = True
        End If
    End Sub

End Class
