' Declares the window's text boxes, labels, buttons, picture boxes and main menu as WithEvents
' fields, so any method of the class with a matching Handles clause receives their events.
' Alongside them it keeps private Boolean flags and Integer values that last for the life of one
' form instance and start at False and 0 until code assigns them. The Shared Main entry point
' creates one instance and passes it to Application.Run, which shows it as the main form and runs
' the Windows message loop on the calling thread until that form closes, so closing the window
' ends the application.
Partial Public Class ImaginationToolForm
	Inherits System.Windows.Forms.Form

	Friend WithEvents TXT_angle1 As System.Windows.Forms.TextBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents TXT_angle2 As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents LBL_w2 As System.Windows.Forms.Label
	Friend WithEvents BridleSchematic As System.Windows.Forms.PictureBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents LBL_W1 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents TXT_w As System.Windows.Forms.TextBox
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Button4 As System.Windows.Forms.Button
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents BTN_calc_evenload As System.Windows.Forms.Button
	Friend WithEvents ImagLogo2 As System.Windows.Forms.PictureBox
	Friend WithEvents BTN_off8 As System.Windows.Forms.Button
	Friend WithEvents BTN_on0 As System.Windows.Forms.Button
	Friend WithEvents BTN_on1 As System.Windows.Forms.Button
	Friend WithEvents BTN_on2 As System.Windows.Forms.Button
	Friend WithEvents BTN_on3 As System.Windows.Forms.Button
	Friend WithEvents BTN_on4 As System.Windows.Forms.Button
	Friend WithEvents BTN_on5 As System.Windows.Forms.Button
	Friend WithEvents BTN_on6 As System.Windows.Forms.Button
	Friend WithEvents BTN_on7 As System.Windows.Forms.Button
	Friend WithEvents BTN_on8 As System.Windows.Forms.Button
	Friend WithEvents BTN_off0 As System.Windows.Forms.Button
	Friend WithEvents BTN_off1 As System.Windows.Forms.Button
	Friend WithEvents BTN_off2 As System.Windows.Forms.Button
	Friend WithEvents BTN_off3 As System.Windows.Forms.Button
	Friend WithEvents BTN_off4 As System.Windows.Forms.Button
	Friend WithEvents BTN_off5 As System.Windows.Forms.Button
	Friend WithEvents BTN_off6 As System.Windows.Forms.Button
	Friend WithEvents BTN_off7 As System.Windows.Forms.Button
	Friend WithEvents LBL_even2 As System.Windows.Forms.Label
	Friend WithEvents LBL_Even3 As System.Windows.Forms.Label
	Friend WithEvents LBL_Even4 As System.Windows.Forms.Label
	Friend WithEvents LBL_EVEN5 As System.Windows.Forms.Label
	Friend WithEvents LBL_Even6 As System.Windows.Forms.Label
	Friend WithEvents TXT_EvenLoad15 As System.Windows.Forms.TextBox
	Friend WithEvents TXT_EvenLoad55 As System.Windows.Forms.TextBox
	Friend WithEvents TXT_EvenLoad67 As System.Windows.Forms.TextBox
	Friend WithEvents TXT_EvenLoad66 As System.Windows.Forms.TextBox
	Friend WithEvents DrawBridle As System.Windows.Forms.PictureBox
	Friend WithEvents BTN_offsetMinus As System.Windows.Forms.Button
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents TXT_FixNr As System.Windows.Forms.TextBox
	Friend WithEvents BTN_calculateWeight As System.Windows.Forms.Button

	Private b0 As Boolean
	Private b1 As Boolean
	Private b2 As Boolean
	Private b3 As Boolean
	Private b4 As Boolean
	Private b5 As Boolean
	Private b6 As Boolean
	Private b7 As Boolean
	Private b8 As Boolean
	Private number As Integer
	Private NR As Integer
	Private NR_offset As Integer
	Private Angle1_plus As Integer
	Private Angle1_minus As Integer
	Private Angle2_plus As Integer
	Private Angle2_minus As Integer
	Private Angle As Integer

	Public Shared Sub Main()
		Application.Run(New ImaginationToolForm())
	End Sub
End Class
