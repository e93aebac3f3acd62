Option Explicit Off
Imports System.Math

Partial Public Class ImaginationToolForm
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImaginationToolForm))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.TabForm = New System.Windows.Forms.TabControl()
        Me.TabDip = New System.Windows.Forms.TabPage()
        Me.BTN_on8 = New System.Windows.Forms.Button()
        Me.BTN_on7 = New System.Windows.Forms.Button()
        Me.BTN_on6 = New System.Windows.Forms.Button()
        Me.BTN_on5 = New System.Windows.Forms.Button()
        Me.BTN_on4 = New System.Windows.Forms.Button()
        Me.BTN_on3 = New System.Windows.Forms.Button()
        Me.BTN_on2 = New System.Windows.Forms.Button()
        Me.BTN_on1 = New System.Windows.Forms.Button()
        Me.BTN_on0 = New System.Windows.Forms.Button()
        Me.BTN_off8 = New System.Windows.Forms.Button()
        Me.BTN_off7 = New System.Windows.Forms.Button()
        Me.BTN_off6 = New System.Windows.Forms.Button()
        Me.BTN_off5 = New System.Windows.Forms.Button()
        Me.BTN_off4 = New System.Windows.Forms.Button()
        Me.BTN_off3 = New System.Windows.Forms.Button()
        Me.BTN_off2 = New System.Windows.Forms.Button()
        Me.BTN_off1 = New System.Windows.Forms.Button()
        Me.BTN_off0 = New System.Windows.Forms.Button()
        Me.ImagLogo2 = New System.Windows.Forms.PictureBox()
        Me.TXT_Dip = New System.Windows.Forms.TextBox()
        Me.TXT_Offset = New System.Windows.Forms.TextBox()
        Me.BTN_Dip = New System.Windows.Forms.Button()
        Me.BTN_Offset = New System.Windows.Forms.Button()
        Me.LBL_WWW1 = New System.Windows.Forms.Label()
        Me.TabPower = New System.Windows.Forms.TabPage()
        Me.LBL_v3 = New System.Windows.Forms.Label()
        Me.LBL_a3 = New System.Windows.Forms.Label()
        Me.LBL_watt3 = New System.Windows.Forms.Label()
        Me.LBL_lig3 = New System.Windows.Forms.Label()
        Me.LBL_div3 = New System.Windows.Forms.Label()
        Me.TXT_v3 = New System.Windows.Forms.TextBox()
        Me.TXT_A3 = New System.Windows.Forms.TextBox()
        Me.TXT_w3 = New System.Windows.Forms.TextBox()
        Me.LBL_a2 = New System.Windows.Forms.Label()
        Me.LBL_v2 = New System.Windows.Forms.Label()
        Me.LBL_watt2 = New System.Windows.Forms.Label()
        Me.LBL_lig2 = New System.Windows.Forms.Label()
        Me.LBL_div2 = New System.Windows.Forms.Label()
        Me.TXT_a2 = New System.Windows.Forms.TextBox()
        Me.TXT_v2 = New System.Windows.Forms.TextBox()
        Me.TXT_w2 = New System.Windows.Forms.TextBox()
        Me.LBL_watt1 = New System.Windows.Forms.Label()
        Me.LBL_A1 = New System.Windows.Forms.Label()
        Me.LBL_volt1 = New System.Windows.Forms.Label()
        Me.LBL_lig1 = New System.Windows.Forms.Label()
        Me.LBL_div1 = New System.Windows.Forms.Label()
        Me.TXT_w1 = New System.Windows.Forms.TextBox()
        Me.TXT_a1 = New System.Windows.Forms.TextBox()
        Me.TXT_v1 = New System.Windows.Forms.TextBox()
        Me.ImagLogo3 = New System.Windows.Forms.PictureBox()
        Me.LBL_WWW2 = New System.Windows.Forms.Label()
        Me.TabEvenLoad = New System.Windows.Forms.TabPage()
        Me.BTN_calc_evenload = New System.Windows.Forms.Button()
        Me.LBL_Even6 = New System.Windows.Forms.Label()
        Me.LBL_EVEN5 = New System.Windows.Forms.Label()
        Me.LBL_Even4 = New System.Windows.Forms.Label()
        Me.LBL_Even3 = New System.Windows.Forms.Label()
        Me.LBL_even2 = New System.Windows.Forms.Label()
        Me.TXT_EvenLoad17 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad77 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad16 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad66 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad67 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad55 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad15 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad27 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad47 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad37 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad57 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad36 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad26 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad56 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad46 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad35 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad25 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad45 = New System.Windows.Forms.TextBox()
        Me.TXT_evenLoad23 = New System.Windows.Forms.TextBox()
        Me.TXT_evenLoad13 = New System.Windows.Forms.TextBox()
        Me.TXT_evenLoad33 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad24 = New System.Windows.Forms.TextBox()
        Me.TXT_evenLoad14 = New System.Windows.Forms.TextBox()
        Me.TXT_evenLoad44 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad34 = New System.Windows.Forms.TextBox()
        Me.TXT_EvenLoad22 = New System.Windows.Forms.TextBox()
        Me.TXT_evenLoad12 = New System.Windows.Forms.TextBox()
        Me.LBL_EvenLoadEqual = New System.Windows.Forms.Label()
        Me.TXT_evenload = New System.Windows.Forms.TextBox()
        Me.LBL_EvenLoad = New System.Windows.Forms.Label()
        Me.Imag_logo = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabRigging = New System.Windows.Forms.TabPage()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXT_angle2 = New System.Windows.Forms.TextBox()
        Me.TXT_angle1 = New System.Windows.Forms.TextBox()
        Me.LBL_w2 = New System.Windows.Forms.Label()
        Me.LBL_W1 = New System.Windows.Forms.Label()
        Me.BTN_calculateWeight = New System.Windows.Forms.Button()
        Me.TXT_w = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BridleSchematic = New System.Windows.Forms.PictureBox()
        Me.DrawBridle = New System.Windows.Forms.PictureBox()
        Me.BTN_offsetMinus = New System.Windows.Forms.Button()
        Me.TXT_FixNr = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TabForm.Controls.Add(Me.TabDip)
        Me.TabForm.Controls.Add(Me.TabPower)
        Me.TabForm.Controls.Add(Me.TabEvenLoad)
        Me.TabForm.Controls.Add(Me.TabRigging)
        Me.TabForm.Location = New System.Drawing.Point(0, 0)
        Me.TabForm.SelectedIndex = 0
        Me.TabForm.Size = New System.Drawing.Size(240, 268)
        Me.TabDip.Controls.Add(Me.Label14)
        Me.TabDip.Controls.Add(Me.TXT_FixNr)
        Me.TabDip.Controls.Add(Me.BTN_offsetMinus)
        Me.TabDip.Controls.Add(Me.BTN_on8)
        Me.TabDip.Controls.Add(Me.BTN_on7)
        Me.TabDip.Controls.Add(Me.BTN_on6)
        Me.TabDip.Controls.Add(Me.BTN_on5)
        Me.TabDip.Controls.Add(Me.BTN_on4)
        Me.TabDip.Controls.Add(Me.BTN_on3)
        Me.TabDip.Controls.Add(Me.BTN_on2)
        Me.TabDip.Controls.Add(Me.BTN_on1)
        Me.TabDip.Controls.Add(Me.BTN_on0)
        Me.TabDip.Controls.Add(Me.BTN_off8)
        Me.TabDip.Controls.Add(Me.BTN_off7)
        Me.TabDip.Controls.Add(Me.BTN_off6)
        Me.TabDip.Controls.Add(Me.BTN_off5)
        Me.TabDip.Controls.Add(Me.BTN_off4)
        Me.TabDip.Controls.Add(Me.BTN_off3)
        Me.TabDip.Controls.Add(Me.BTN_off2)
        Me.TabDip.Controls.Add(Me.BTN_off1)
        Me.TabDip.Controls.Add(Me.BTN_off0)
        Me.TabDip.Controls.Add(Me.ImagLogo2)
        Me.TabDip.Controls.Add(Me.TXT_Dip)
        Me.TabDip.Controls.Add(Me.TXT_Offset)
        Me.TabDip.Controls.Add(Me.BTN_Dip)
        Me.TabDip.Controls.Add(Me.BTN_Offset)
        Me.TabDip.Controls.Add(Me.LBL_WWW1)
        Me.TabDip.Location = New System.Drawing.Point(0, 0)
        Me.TabDip.Size = New System.Drawing.Size(240, 245)
        Me.TabDip.Text = "Dip Switch"
        Me.BTN_on8.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_on8.Location = New System.Drawing.Point(212, 47)
        Me.BTN_on8.Size = New System.Drawing.Size(25, 35)
        Me.BTN_on8.Text = "256"
        Me.BTN_on7.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_on7.Location = New System.Drawing.Point(186, 47)
        Me.BTN_on7.Size = New System.Drawing.Size(25, 35)
        Me.BTN_on7.Text = "128"
        Me.BTN_on6.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_on6.Location = New System.Drawing.Point(160, 47)
        Me.BTN_on6.Size = New System.Drawing.Size(25, 35)
        Me.BTN_on6.Text = "64"
        Me.BTN_on5.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_on5.Location = New System.Drawing.Point(134, 47)
        Me.BTN_on5.Size = New System.Drawing.Size(25, 35)
        Me.BTN_on5.Text = "32"
        Me.BTN_on4.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_on4.Location = New System.Drawing.Point(108, 47)
        Me.BTN_on4.Size = New System.Drawing.Size(25, 35)
        Me.BTN_on4.Text = "16"
        Me.BTN_on3.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_on3.Location = New System.Drawing.Point(82, 47)
        Me.BTN_on3.Size = New System.Drawing.Size(25, 35)
        Me.BTN_on3.Text = "8"
        Me.BTN_on2.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_on2.Location = New System.Drawing.Point(56, 47)
        Me.BTN_on2.Size = New System.Drawing.Size(25, 35)
        Me.BTN_on2.Text = "4"
        Me.BTN_on1.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_on1.Location = New System.Drawing.Point(30, 47)
        Me.BTN_on1.Size = New System.Drawing.Size(25, 35)
        Me.BTN_on1.Text = "2"
        Me.BTN_on0.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_on0.Location = New System.Drawing.Point(4, 47)
        Me.BTN_on0.Size = New System.Drawing.Size(25, 35)
        Me.BTN_on0.Text = "1"
        Me.BTN_off8.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_off8.Location = New System.Drawing.Point(212, 7)
        Me.BTN_off8.Size = New System.Drawing.Size(25, 35)
        Me.BTN_off8.Text = "256"
        Me.BTN_off7.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_off7.Location = New System.Drawing.Point(186, 7)
        Me.BTN_off7.Size = New System.Drawing.Size(25, 35)
        Me.BTN_off7.Text = "128"
        Me.BTN_off6.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_off6.Location = New System.Drawing.Point(160, 7)
        Me.BTN_off6.Size = New System.Drawing.Size(25, 35)
        Me.BTN_off6.Text = "64"
        Me.BTN_off5.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_off5.Location = New System.Drawing.Point(134, 7)
        Me.BTN_off5.Size = New System.Drawing.Size(25, 35)
        Me.BTN_off5.Text = "32"
        Me.BTN_off4.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_off4.Location = New System.Drawing.Point(108, 7)
        Me.BTN_off4.Size = New System.Drawing.Size(25, 35)
        Me.BTN_off4.Text = "16"
        Me.BTN_off3.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_off3.Location = New System.Drawing.Point(82, 7)
        Me.BTN_off3.Size = New System.Drawing.Size(25, 35)
        Me.BTN_off3.Text = "8"
        Me.BTN_off2.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_off2.Location = New System.Drawing.Point(56, 7)
        Me.BTN_off2.Size = New System.Drawing.Size(25, 35)
        Me.BTN_off2.Text = "4"
        Me.BTN_off1.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_off1.Location = New System.Drawing.Point(30, 7)
        Me.BTN_off1.Size = New System.Drawing.Size(25, 35)
        Me.BTN_off1.Text = "2"
        Me.BTN_off0.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.BTN_off0.Location = New System.Drawing.Point(4, 7)
        Me.BTN_off0.Size = New System.Drawing.Size(25, 35)
        Me.BTN_off0.Text = "1"
        Me.ImagLogo2.Image = CType(resources.GetObject("ImagLogo2.Image"), System.Drawing.Image)
        Me.ImagLogo2.Location = New System.Drawing.Point(85, 155)
        Me.ImagLogo2.Size = New System.Drawing.Size(70, 70)
        Me.ImagLogo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TXT_Dip.Font = New System.Drawing.Font("Tahoma", 11!, System.Drawing.FontStyle.Regular)
        Me.TXT_Dip.Location = New System.Drawing.Point(85, 98)
        Me.TXT_Dip.Size = New System.Drawing.Size(48, 24)
        Me.TXT_Offset.Font = New System.Drawing.Font("Tahoma", 11!, System.Drawing.FontStyle.Regular)
        Me.TXT_Offset.Location = New System.Drawing.Point(85, 128)
        Me.TXT_Offset.Size = New System.Drawing.Size(69, 24)
        Me.BTN_Dip.Location = New System.Drawing.Point(11, 98)
        Me.BTN_Dip.Size = New System.Drawing.Size(70, 24)
        Me.BTN_Dip.Text = "Convert"
        Me.BTN_Offset.Location = New System.Drawing.Point(160, 128)
        Me.BTN_Offset.Size = New System.Drawing.Size(70, 24)
        Me.BTN_Offset.Text = "Offset +"
        Me.LBL_WWW1.Location = New System.Drawing.Point(0, 230)
        Me.LBL_WWW1.Size = New System.Drawing.Size(240, 20)
        Me.LBL_WWW1.Text = "www.rigcalc.example"
        Me.LBL_WWW1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TabPower.Controls.Add(Me.LBL_v3)
        Me.TabPower.Controls.Add(Me.LBL_a3)
        Me.TabPower.Controls.Add(Me.LBL_watt3)
        Me.TabPower.Controls.Add(Me.LBL_lig3)
        Me.TabPower.Controls.Add(Me.LBL_div3)
        Me.TabPower.Controls.Add(Me.TXT_v3)
        Me.TabPower.Controls.Add(Me.TXT_A3)
        Me.TabPower.Controls.Add(Me.TXT_w3)
        Me.TabPower.Controls.Add(Me.LBL_a2)
        Me.TabPower.Controls.Add(Me.LBL_v2)
        Me.TabPower.Controls.Add(Me.LBL_watt2)
        Me.TabPower.Controls.Add(Me.LBL_lig2)
        Me.TabPower.Controls.Add(Me.LBL_div2)
        Me.TabPower.Controls.Add(Me.TXT_a2)
        Me.TabPower.Controls.Add(Me.TXT_v2)
        Me.TabPower.Controls.Add(Me.TXT_w2)
        Me.TabPower.Controls.Add(Me.LBL_watt1)
        Me.TabPower.Controls.Add(Me.LBL_A1)
        Me.TabPower.Controls.Add(Me.LBL_volt1)
        Me.TabPower.Controls.Add(Me.LBL_lig1)
        Me.TabPower.Controls.Add(Me.LBL_div1)
        Me.TabPower.Controls.Add(Me.TXT_w1)
        Me.TabPower.Controls.Add(Me.TXT_a1)
        Me.TabPower.Controls.Add(Me.TXT_v1)
        Me.TabPower.Controls.Add(Me.ImagLogo3)
        Me.TabPower.Controls.Add(Me.LBL_WWW2)
        Me.TabPower.Location = New System.Drawing.Point(0, 0)
        Me.TabPower.Size = New System.Drawing.Size(232, 242)
        Me.TabPower.Text = "Power"
        Me.LBL_v3.Location = New System.Drawing.Point(160, 81)
        Me.LBL_v3.Size = New System.Drawing.Size(55, 15)
        Me.LBL_v3.Text = "Volts"
        Me.LBL_v3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LBL_a3.Location = New System.Drawing.Point(85, 81)
        Me.LBL_a3.Size = New System.Drawing.Size(55, 15)
        Me.LBL_a3.Text = "Amps"
        Me.LBL_a3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LBL_watt3.Location = New System.Drawing.Point(10, 81)
        Me.LBL_watt3.Size = New System.Drawing.Size(55, 15)
        Me.LBL_watt3.Text = "Watts"
        Me.LBL_watt3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LBL_lig3.Location = New System.Drawing.Point(146, 97)
        Me.LBL_lig3.Size = New System.Drawing.Size(10, 22)
        Me.LBL_lig3.Text = "="
        Me.LBL_div3.Location = New System.Drawing.Point(71, 97)
        Me.LBL_div3.Size = New System.Drawing.Size(10, 22)
        Me.LBL_div3.Text = "/"
        Me.TXT_v3.Location = New System.Drawing.Point(160, 97)
        Me.TXT_v3.ReadOnly = True
        Me.TXT_v3.Size = New System.Drawing.Size(55, 21)
        Me.TXT_A3.Location = New System.Drawing.Point(85, 97)
        Me.TXT_A3.Size = New System.Drawing.Size(55, 21)
        Me.TXT_w3.Location = New System.Drawing.Point(10, 97)
        Me.TXT_w3.Size = New System.Drawing.Size(55, 21)
        Me.LBL_a2.Location = New System.Drawing.Point(160, 41)
        Me.LBL_a2.Size = New System.Drawing.Size(55, 15)
        Me.LBL_a2.Text = "Amps"
        Me.LBL_a2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LBL_v2.Location = New System.Drawing.Point(85, 41)
        Me.LBL_v2.Size = New System.Drawing.Size(55, 15)
        Me.LBL_v2.Text = "Volts"
        Me.LBL_v2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LBL_watt2.Location = New System.Drawing.Point(10, 41)
        Me.LBL_watt2.Size = New System.Drawing.Size(55, 15)
        Me.LBL_watt2.Text = "Watts"
        Me.LBL_watt2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LBL_lig2.Location = New System.Drawing.Point(146, 57)
        Me.LBL_lig2.Size = New System.Drawing.Size(10, 22)
        Me.LBL_lig2.Text = "="
        Me.LBL_div2.Location = New System.Drawing.Point(71, 57)
        Me.LBL_div2.Size = New System.Drawing.Size(10, 22)
        Me.LBL_div2.Text = "/"
        Me.TXT_a2.Location = New System.Drawing.Point(160, 57)
        Me.TXT_a2.ReadOnly = True
        Me.TXT_a2.Size = New System.Drawing.Size(55, 21)
        Me.TXT_v2.Location = New System.Drawing.Point(85, 57)
        Me.TXT_v2.Size = New System.Drawing.Size(55, 21)
        Me.TXT_w2.Location = New System.Drawing.Point(10, 57)
        Me.TXT_w2.Size = New System.Drawing.Size(55, 21)
        Me.LBL_watt1.Location = New System.Drawing.Point(160, 1)
        Me.LBL_watt1.Size = New System.Drawing.Size(55, 15)
        Me.LBL_watt1.Text = "Watts"
        Me.LBL_watt1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LBL_A1.Location = New System.Drawing.Point(85, 1)
        Me.LBL_A1.Size = New System.Drawing.Size(55, 15)
        Me.LBL_A1.Text = "Amps"
        Me.LBL_A1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LBL_volt1.Location = New System.Drawing.Point(10, 1)
        Me.LBL_volt1.Size = New System.Drawing.Size(55, 15)
        Me.LBL_volt1.Text = "Volts"
        Me.LBL_volt1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LBL_lig1.Location = New System.Drawing.Point(146, 17)
        Me.LBL_lig1.Size = New System.Drawing.Size(10, 22)
        Me.LBL_lig1.Text = "="
        Me.LBL_div1.Location = New System.Drawing.Point(71, 17)
        Me.LBL_div1.Size = New System.Drawing.Size(10, 22)
        Me.LBL_div1.Text = "/"
        Me.TXT_w1.Location = New System.Drawing.Point(160, 17)
        Me.TXT_w1.ReadOnly = True
        Me.TXT_w1.Size = New System.Drawing.Size(55, 21)
        Me.TXT_a1.Location = New System.Drawing.Point(85, 17)
        Me.TXT_a1.Size = New System.Drawing.Size(55, 21)
        Me.TXT_v1.Location = New System.Drawing.Point(10, 17)
        Me.TXT_v1.Size = New System.Drawing.Size(55, 21)
        Me.ImagLogo3.Image = CType(resources.GetObject("ImagLogo3.Image"), System.Drawing.Image)
        Me.ImagLogo3.Location = New System.Drawing.Point(85, 155)
        Me.ImagLogo3.Size = New System.Drawing.Size(70, 70)
        Me.ImagLogo3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LBL_WWW2.Location = New System.Drawing.Point(0, 230)
        Me.LBL_WWW2.Size = New System.Drawing.Size(240, 20)
        Me.LBL_WWW2.Text = "www.rigcalc.example"
        Me.LBL_WWW2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TabEvenLoad.Controls.Add(Me.BTN_calc_evenload)
        Me.TabEvenLoad.Controls.Add(Me.LBL_Even6)
        Me.TabEvenLoad.Controls.Add(Me.LBL_EVEN5)
        Me.TabEvenLoad.Controls.Add(Me.LBL_Even4)
        Me.TabEvenLoad.Controls.Add(Me.LBL_Even3)
        Me.TabEvenLoad.Controls.Add(Me.LBL_even2)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad17)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad77)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad16)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad66)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad67)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad55)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad15)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad27)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad47)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad37)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad57)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad36)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad26)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad56)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad46)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad35)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad25)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad45)
        Me.TabEvenLoad.Controls.Add(Me.TXT_evenLoad23)
        Me.TabEvenLoad.Controls.Add(Me.TXT_evenLoad13)
        Me.TabEvenLoad.Controls.Add(Me.TXT_evenLoad33)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad24)
        Me.TabEvenLoad.Controls.Add(Me.TXT_evenLoad14)
        Me.TabEvenLoad.Controls.Add(Me.TXT_evenLoad44)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad34)
        Me.TabEvenLoad.Controls.Add(Me.TXT_EvenLoad22)
        Me.TabEvenLoad.Controls.Add(Me.TXT_evenLoad12)
        Me.TabEvenLoad.Controls.Add(Me.LBL_EvenLoadEqual)
        Me.TabEvenLoad.Controls.Add(Me.TXT_evenload)
        Me.TabEvenLoad.Controls.Add(Me.LBL_EvenLoad)
        Me.TabEvenLoad.Controls.Add(Me.Imag_logo)
        Me.TabEvenLoad.Controls.Add(Me.Label1)
        Me.TabEvenLoad.Location = New System.Drawing.Point(0, 0)
        Me.TabEvenLoad.Size = New System.Drawing.Size(232, 242)
        Me.TabEvenLoad.Text = "EvenLoad"
        Me.BTN_calc_evenload.Location = New System.Drawing.Point(149, 7)
        Me.BTN_calc_evenload.Size = New System.Drawing.Size(84, 49)
        Me.BTN_calc_evenload.Text = "Calculate"
        Me.LBL_Even6.Location = New System.Drawing.Point(3, 174)
        Me.LBL_Even6.Size = New System.Drawing.Size(13, 19)
        Me.LBL_Even6.Text = "6"
        Me.LBL_EVEN5.Location = New System.Drawing.Point(19, 147)
        Me.LBL_EVEN5.Size = New System.Drawing.Size(15, 21)
        Me.LBL_EVEN5.Text = "5"
        Me.LBL_Even4.Location = New System.Drawing.Point(38, 120)
        Me.LBL_Even4.Size = New System.Drawing.Size(15, 17)
        Me.LBL_Even4.Text = "4"
        Me.LBL_Even3.Location = New System.Drawing.Point(54, 94)
        Me.LBL_Even3.Size = New System.Drawing.Size(11, 21)
        Me.LBL_Even3.Text = "3"
        Me.LBL_even2.Location = New System.Drawing.Point(70, 66)
        Me.LBL_even2.Size = New System.Drawing.Size(11, 21)
        Me.LBL_even2.Text = "2"
        Me.TXT_EvenLoad17.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad17.Location = New System.Drawing.Point(0, 199)
        Me.TXT_EvenLoad17.ReadOnly = True
        Me.TXT_EvenLoad17.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad77.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad77.Location = New System.Drawing.Point(210, 199)
        Me.TXT_EvenLoad77.ReadOnly = True
        Me.TXT_EvenLoad77.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad16.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad16.Location = New System.Drawing.Point(17, 172)
        Me.TXT_EvenLoad16.ReadOnly = True
        Me.TXT_EvenLoad16.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad66.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad66.Location = New System.Drawing.Point(193, 172)
        Me.TXT_EvenLoad66.ReadOnly = True
        Me.TXT_EvenLoad66.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad67.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad67.Location = New System.Drawing.Point(175, 199)
        Me.TXT_EvenLoad67.ReadOnly = True
        Me.TXT_EvenLoad67.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad55.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad55.Location = New System.Drawing.Point(175, 145)
        Me.TXT_EvenLoad55.ReadOnly = True
        Me.TXT_EvenLoad55.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad15.Location = New System.Drawing.Point(35, 145)
        Me.TXT_EvenLoad15.ReadOnly = True
        Me.TXT_EvenLoad15.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad27.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad27.Location = New System.Drawing.Point(35, 199)
        Me.TXT_EvenLoad27.ReadOnly = True
        Me.TXT_EvenLoad27.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad47.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad47.Location = New System.Drawing.Point(105, 199)
        Me.TXT_EvenLoad47.ReadOnly = True
        Me.TXT_EvenLoad47.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad37.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad37.Location = New System.Drawing.Point(70, 199)
        Me.TXT_EvenLoad37.ReadOnly = True
        Me.TXT_EvenLoad37.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad57.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad57.Location = New System.Drawing.Point(140, 199)
        Me.TXT_EvenLoad57.ReadOnly = True
        Me.TXT_EvenLoad57.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad36.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad36.Location = New System.Drawing.Point(88, 172)
        Me.TXT_EvenLoad36.ReadOnly = True
        Me.TXT_EvenLoad36.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad26.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad26.Location = New System.Drawing.Point(53, 172)
        Me.TXT_EvenLoad26.ReadOnly = True
        Me.TXT_EvenLoad26.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad56.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad56.Location = New System.Drawing.Point(158, 172)
        Me.TXT_EvenLoad56.ReadOnly = True
        Me.TXT_EvenLoad56.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad46.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad46.Location = New System.Drawing.Point(123, 172)
        Me.TXT_EvenLoad46.ReadOnly = True
        Me.TXT_EvenLoad46.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad35.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad35.Location = New System.Drawing.Point(105, 145)
        Me.TXT_EvenLoad35.ReadOnly = True
        Me.TXT_EvenLoad35.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad25.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad25.Location = New System.Drawing.Point(70, 145)
        Me.TXT_EvenLoad25.ReadOnly = True
        Me.TXT_EvenLoad25.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad45.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad45.Location = New System.Drawing.Point(140, 145)
        Me.TXT_EvenLoad45.ReadOnly = True
        Me.TXT_EvenLoad45.Size = New System.Drawing.Size(30, 18)
        Me.TXT_evenLoad23.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_evenLoad23.Location = New System.Drawing.Point(105, 91)
        Me.TXT_evenLoad23.ReadOnly = True
        Me.TXT_evenLoad23.Size = New System.Drawing.Size(30, 18)
        Me.TXT_evenLoad13.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_evenLoad13.Location = New System.Drawing.Point(70, 91)
        Me.TXT_evenLoad13.ReadOnly = True
        Me.TXT_evenLoad13.Size = New System.Drawing.Size(30, 18)
        Me.TXT_evenLoad33.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_evenLoad33.Location = New System.Drawing.Point(140, 91)
        Me.TXT_evenLoad33.ReadOnly = True
        Me.TXT_evenLoad33.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad24.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad24.Location = New System.Drawing.Point(88, 118)
        Me.TXT_EvenLoad24.ReadOnly = True
        Me.TXT_EvenLoad24.Size = New System.Drawing.Size(30, 18)
        Me.TXT_evenLoad14.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_evenLoad14.Location = New System.Drawing.Point(53, 118)
        Me.TXT_evenLoad14.ReadOnly = True
        Me.TXT_evenLoad14.Size = New System.Drawing.Size(30, 18)
        Me.TXT_evenLoad44.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_evenLoad44.Location = New System.Drawing.Point(158, 118)
        Me.TXT_evenLoad44.ReadOnly = True
        Me.TXT_evenLoad44.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad34.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad34.Location = New System.Drawing.Point(123, 118)
        Me.TXT_EvenLoad34.ReadOnly = True
        Me.TXT_EvenLoad34.Size = New System.Drawing.Size(30, 18)
        Me.TXT_EvenLoad22.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_EvenLoad22.Location = New System.Drawing.Point(123, 64)
        Me.TXT_EvenLoad22.ReadOnly = True
        Me.TXT_EvenLoad22.Size = New System.Drawing.Size(30, 18)
        Me.TXT_evenLoad12.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_evenLoad12.Location = New System.Drawing.Point(88, 64)
        Me.TXT_evenLoad12.ReadOnly = True
        Me.TXT_evenLoad12.Size = New System.Drawing.Size(30, 18)
        Me.LBL_EvenLoadEqual.Location = New System.Drawing.Point(7, 38)
        Me.LBL_EvenLoadEqual.Size = New System.Drawing.Size(46, 21)
        Me.LBL_EvenLoadEqual.Text = "Load ="
        Me.TXT_evenload.Location = New System.Drawing.Point(54, 38)
        Me.TXT_evenload.Size = New System.Drawing.Size(51, 21)
        Me.LBL_EvenLoad.Location = New System.Drawing.Point(7, 4)
        Me.LBL_EvenLoad.Size = New System.Drawing.Size(150, 31)
        Me.LBL_EvenLoad.Text = "Input evenly distributed load distribution."
        Me.Imag_logo.Image = CType(resources.GetObject("Imag_logo.Image"), System.Drawing.Image)
        Me.Imag_logo.Location = New System.Drawing.Point(3, 66)
        Me.Imag_logo.Size = New System.Drawing.Size(237, 161)
        Me.Imag_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Label1.Location = New System.Drawing.Point(0, 230)
        Me.Label1.Size = New System.Drawing.Size(240, 20)
        Me.Label1.Text = "www.rigcalc.example"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TabRigging.Controls.Add(Me.Label13)
        Me.TabRigging.Controls.Add(Me.Label12)
        Me.TabRigging.Controls.Add(Me.Button3)
        Me.TabRigging.Controls.Add(Me.Button4)
        Me.TabRigging.Controls.Add(Me.Button2)
        Me.TabRigging.Controls.Add(Me.Button1)
        Me.TabRigging.Controls.Add(Me.Label4)
        Me.TabRigging.Controls.Add(Me.Label5)
        Me.TabRigging.Controls.Add(Me.Label3)
        Me.TabRigging.Controls.Add(Me.Label2)
        Me.TabRigging.Controls.Add(Me.TXT_angle2)
        Me.TabRigging.Controls.Add(Me.TXT_angle1)
        Me.TabRigging.Controls.Add(Me.LBL_w2)
        Me.TabRigging.Controls.Add(Me.LBL_W1)
        Me.TabRigging.Controls.Add(Me.BTN_calculateWeight)
        Me.TabRigging.Controls.Add(Me.TXT_w)
        Me.TabRigging.Controls.Add(Me.Label11)
        Me.TabRigging.Controls.Add(Me.Label10)
        Me.TabRigging.Controls.Add(Me.Label9)
        Me.TabRigging.Controls.Add(Me.Label8)
        Me.TabRigging.Controls.Add(Me.Label7)
        Me.TabRigging.Controls.Add(Me.Label6)
        Me.TabRigging.Controls.Add(Me.BridleSchematic)
        Me.TabRigging.Controls.Add(Me.DrawBridle)
        Me.TabRigging.Location = New System.Drawing.Point(0, 0)
        Me.TabRigging.Size = New System.Drawing.Size(232, 242)
        Me.TabRigging.Text = "Rigging"
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(112, 36)
        Me.Label13.Size = New System.Drawing.Size(18, 13)
        Me.Label13.Text = "0"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(101, 112)
        Me.Label12.Size = New System.Drawing.Size(20, 16)
        Me.Label12.Text = "0"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(5, 93)
        Me.Button3.Size = New System.Drawing.Size(35, 35)
        Me.Button3.Text = "+"
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.Location = New System.Drawing.Point(5, 134)
        Me.Button4.Size = New System.Drawing.Size(35, 35)
        Me.Button4.Text = "-"
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(202, 93)
        Me.Button2.Size = New System.Drawing.Size(35, 35)
        Me.Button2.Text = "+"
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(202, 134)
        Me.Button1.Size = New System.Drawing.Size(35, 35)
        Me.Button1.Text = "-"
        Me.Label4.BackColor = System.Drawing.SystemColors.Info
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(3, 213)
        Me.Label4.Size = New System.Drawing.Size(63, 25)
        Me.Label4.Text = "weight2:"
        Me.Label5.BackColor = System.Drawing.SystemColors.Info
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(3, 178)
        Me.Label5.Size = New System.Drawing.Size(63, 25)
        Me.Label5.Text = "weight1:"
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(129, 156)
        Me.Label3.Size = New System.Drawing.Size(20, 16)
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(73, 156)
        Me.Label2.Size = New System.Drawing.Size(20, 16)
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TXT_angle2.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_angle2.Location = New System.Drawing.Point(142, 213)
        Me.TXT_angle2.Size = New System.Drawing.Size(31, 29)
        Me.TXT_angle2.Text = "45"
        Me.TXT_angle1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_angle1.Location = New System.Drawing.Point(142, 178)
        Me.TXT_angle1.Size = New System.Drawing.Size(31, 29)
        Me.TXT_angle1.Text = "45"
        Me.LBL_w2.BackColor = System.Drawing.SystemColors.Info
        Me.LBL_w2.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.LBL_w2.Location = New System.Drawing.Point(73, 213)
        Me.LBL_w2.Size = New System.Drawing.Size(57, 25)
        Me.LBL_W1.BackColor = System.Drawing.SystemColors.Info
        Me.LBL_W1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.LBL_W1.Location = New System.Drawing.Point(73, 178)
        Me.LBL_W1.Size = New System.Drawing.Size(57, 25)
        Me.BTN_calculateWeight.Location = New System.Drawing.Point(175, 213)
        Me.BTN_calculateWeight.Size = New System.Drawing.Size(64, 29)
        Me.BTN_calculateWeight.Text = "Calculate"
        Me.TXT_w.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_w.Location = New System.Drawing.Point(175, 178)
        Me.TXT_w.Size = New System.Drawing.Size(65, 29)
        Me.TXT_w.Text = "1000"
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(172, 24)
        Me.Label11.Size = New System.Drawing.Size(25, 13)
        Me.Label11.Text = "0"
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(43, 24)
        Me.Label10.Size = New System.Drawing.Size(25, 13)
        Me.Label10.Text = "0"
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(194, 4)
        Me.Label9.Size = New System.Drawing.Size(16, 13)
        Me.Label9.Text = "0"
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(29, 4)
        Me.Label8.Size = New System.Drawing.Size(16, 13)
        Me.Label8.Text = "0"
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(153, 49)
        Me.Label7.Size = New System.Drawing.Size(16, 13)
        Me.Label7.Text = "0"
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(71, 48)
        Me.Label6.Size = New System.Drawing.Size(16, 13)
        Me.Label6.Text = "0"
        Me.BridleSchematic.Image = CType(resources.GetObject("BridleSchematic.Image"), System.Drawing.Image)
        Me.BridleSchematic.Location = New System.Drawing.Point(1, -8)
        Me.BridleSchematic.Size = New System.Drawing.Size(240, 80)
        Me.DrawBridle.Image = CType(resources.GetObject("DrawBridle.Image"), System.Drawing.Image)
        Me.DrawBridle.Location = New System.Drawing.Point(31, 74)
        Me.DrawBridle.Size = New System.Drawing.Size(178, 176)
        Me.BTN_offsetMinus.Location = New System.Drawing.Point(11, 128)
        Me.BTN_offsetMinus.Size = New System.Drawing.Size(70, 24)
        Me.BTN_offsetMinus.Text = "Offset -"
        Me.TXT_FixNr.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular)
        Me.TXT_FixNr.Location = New System.Drawing.Point(186, 98)
        Me.TXT_FixNr.Size = New System.Drawing.Size(45, 24)
        Me.TXT_FixNr.Text = "0"
        Me.Label14.Location = New System.Drawing.Point(146, 98)
        Me.Label14.Size = New System.Drawing.Size(37, 24)
        Me.Label14.Text = "FixNR"
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.TabForm)
        Me.KeyPreview = True
        Me.Menu = Me.MainMenu1
        Me.Text = "RenreRio"

    End Sub

End Class
