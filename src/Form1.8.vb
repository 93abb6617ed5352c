' Handles the choice between six numbered types on this form, plus its help and reset buttons.
' Clicking a picture saves the current type number from ity into ity1, stores the new number in
' ity and calls itt. itt enlarges the new picture, turns its label white, enables the frames that
' type uses and re-runs the checkbox handlers. It then shrinks the old picture and turns its label
' black. The help buttons only show a message, the reset button refills this form from Form4, and
' the first activation claims a named mutex so that a second running copy stops. Most handlers end
' by copying sys8 into sys9.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Type number that was selected before the current one. It is written only when the selection
	''' actually changes, and itt reads it after enlarging the new picture so it can shrink the old
	''' picture back.
	''' </summary>
	Dim ity1 As Short
	''' <summary>
	''' Text22 to Text28 are overwritten by Command8_Click with the text of Form4's boxes of the
	''' same names.
	''' </summary>
	Public WithEvents Text28 As System.Windows.Forms.TextBox
	Public WithEvents Check23 As System.Windows.Forms.CheckBox
	Public WithEvents Text27 As System.Windows.Forms.TextBox
	Public WithEvents Check22 As System.Windows.Forms.CheckBox
	Public WithEvents Text26 As System.Windows.Forms.TextBox
	Public WithEvents Check21 As System.Windows.Forms.CheckBox
	Public WithEvents Text25 As System.Windows.Forms.TextBox
	Public WithEvents Check20 As System.Windows.Forms.CheckBox
	Public WithEvents Text24 As System.Windows.Forms.TextBox
	Public WithEvents Check19 As System.Windows.Forms.CheckBox
	Public WithEvents Text23 As System.Windows.Forms.TextBox
	Public WithEvents Check18 As System.Windows.Forms.CheckBox
	Public WithEvents Text22 As System.Windows.Forms.TextBox
	''' <summary>
	''' Command8_Click unchecks Check11 and Check18 to Check23. Check16 is not reset there, but itt
	''' re-runs its handler for every type.
	''' </summary>
	Public WithEvents Check11 As System.Windows.Forms.CheckBox
	Public WithEvents Check16 As System.Windows.Forms.CheckBox
	''' <summary>
	''' itt switches the frames by type. Types 1 and 2 enable only Frame10, types 3 and 4 also
	''' enable Frame12, type 5 enables Frame11, Frame12 and Frame13, and type 6 enables Frame11 and
	''' Frame13.
	''' </summary>
	Public WithEvents Frame12 As System.Windows.Forms.GroupBox
	Public WithEvents Frame11 As System.Windows.Forms.GroupBox
	Public WithEvents Frame10 As System.Windows.Forms.GroupBox
	''' <summary>
	''' LabelN belongs to type N. It is white while that type is selected and black once another
	''' type is chosen.
	''' </summary>
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	''' <summary>
	''' The pictures do not map to type numbers in name order: Image1 is type 1, Image5 is type 2,
	''' Image3 is type 3, Image2 is type 4, Image6 is type 5 and Image4 is type 6.
	''' </summary>
	Public WithEvents Image6 As System.Windows.Forms.PictureBox
	Public WithEvents Image5 As System.Windows.Forms.PictureBox
	Public WithEvents Image4 As System.Windows.Forms.PictureBox
	Public WithEvents Image3 As System.Windows.Forms.PictureBox
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents Image1 As System.Windows.Forms.PictureBox

	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		' The help text says that with the AUTO option on, the output rate is taken as 25 m3 per
		' hour. The handler only displays it.
		MsgBox("При включенной опции 'АВТО' выработка принимается 25м3/час.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Исходные данные")
		sys9 = sys8
	End Sub
	
	Private Sub Command60_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command60.Click
		' The help text says that with AUTO on, soil volume assumes the foundation depth equals
		' its height, a 45 degree pit slope and a height of 2 m for separate foundations.
		MsgBox("При включенной опции 'АВТО' объем грунта вычисляется, принимая заглубление фундамента равной его высоте. Откос котлована принимается равным 45 градусам. Высота отдельностоящих фундаментов (ростверков) принимается равной 2м.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Исходные данные")
		sys9 = sys8
	End Sub
	
	Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
		' The help text says that with AUTO on, the value is taken from the city price list.
		MsgBox("При включенной опции 'АВТО' значение берется из прайса города.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Исходные данные")
		sys9 = sys8
	End Sub
	
	''' <summary>
	''' Resets this form's AUTO checkboxes and refills its text boxes from Form4's default instance.
	''' The values restored are whatever that form currently holds.
	''' </summary>
	Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
		Check11.CheckState = System.Windows.Forms.CheckState.Unchecked
		Check18.CheckState = System.Windows.Forms.CheckState.Unchecked
		Check19.CheckState = System.Windows.Forms.CheckState.Unchecked
		Check20.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		sys9 = sys8
		Check21.CheckState = System.Windows.Forms.CheckState.Unchecked
		Check22.CheckState = System.Windows.Forms.CheckState.Unchecked
		Check23.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Text22.Text = Form4.Text22.Text
		Text23.Text = Form4.Text23.Text
		Text24.Text = Form4.Text24.Text
		
		Text25.Text = Form4.Text25.Text
		Text26.Text = Form4.Text26.Text
		Text27.Text = Form4.Text27.Text
		Text28.Text = Form4.Text28.Text
	End Sub
	
	Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
		' The help text says the cost comes from the city price list and the volume is 5% of the
		' excavated volume, with a floor of 1 m3.
		MsgBox("При включенной опции 'АВТО' стоимость работы берется из прайса города. Объем: 5% объема разрабатываемого, но не менее 1м3.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Исходные данные")
		sys9 = sys8
	End Sub
	
	''' <summary>
	''' Activated fires every time the form regains focus. kaktiv limits the single-instance check
	''' to the first activation. IsActivated is set before that exit, so it is True after every
	''' activation.
	''' </summary>
	Private Sub Form1_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		
		
		IsActivated = True
		
		' kaktiv becomes 1 only after the mutex check passes. A copy that finds the mutex already
		' present ends before it is ever set.
		If kaktiv = 1 Then Exit Sub
		Dim mutexName As String = "RS_2.1.4"
		' Win32 CreateMutex is called with no security attributes, asking for initial ownership of
		' the named mutex. The returned handle is stored in mutexvalue.
		mutexvalue = CreateMutex(0, 1, mutexName)
		' Err.LastDllError holds the error the CreateMutex call left behind. This code is the one
		' Windows reports when the named mutex already exists, which the message treats as the
		' program already running. End then stops the whole application immediately.
		If Err.LastDllError = 183 Then
			MsgBox("Программа Zenmetro-Расчет стоимости строительства уже запущена !", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Zenmetro-Осадка")
			End
		End If
		kaktiv = 1
	End Sub
	
	
	Private Sub Form1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs)
	End Sub
	
	''' <summary>
	''' The guard stops itt from running when the type is already selected. Otherwise ity1 would
	''' equal ity, the same picture would be doubled and then halved, and its label would end black,
	''' so the current choice would lose its highlight.
	''' </summary>
	Private Sub Image1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image1.Click
		
		If ity <> 1 Then
			ity1 = ity
			ity = 1
			itt()
		End If
		sys9 = sys8
	End Sub
	
	Private Sub Image2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image2.Click
		
		If ity <> 4 Then
			ity1 = ity
			ity = 4
			itt()
		End If
		' Text32 is reset to "0" on every click of this picture, even when type 4 was already
		' selected.
		Text32.Text = "0"
		sys9 = sys8
	End Sub
	
	Private Sub Image3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image3.Click
		
		If ity <> 3 Then
			ity1 = ity
			ity = 3
			itt()
		End If
		Text32.Text = "0"
		sys9 = sys8
	End Sub
	
	Private Sub Image4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image4.Click
		
		If ity <> 6 Then
			ity1 = ity
			ity = 6
			itt()
		End If
		' Text32 is zeroed before the Check5 handler is re-run. Both happen on every click,
		' whether or not the type changed.
		Text32.Text = "0"
		
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		
		sys9 = sys8
	End Sub
	
	Private Sub Image5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image5.Click
		
		' Unlike the types 3 to 6 pictures, this one leaves Text32 unchanged.
		If ity <> 2 Then
			ity1 = ity
			ity = 2
			itt()
		End If
		sys9 = sys8
	End Sub
	
	Private Sub Image6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image6.Click
		
		If ity <> 5 Then
			ity1 = ity
			ity = 5
			itt()
		End If
		' On every click this re-runs the Check29, Check30 and Check5 handlers. itt's case for
		' type 5 calls only Check5 and never calls Check29 or Check30, so here is the only place
		' those two run for this type.
		Text32.Text = "0"
		Check29_CheckStateChanged(Check29, New System.EventArgs())
		Check30_CheckStateChanged(Check30, New System.EventArgs())
		
		Check5_CheckStateChanged(Check5, New System.EventArgs())
		sys9 = sys8
	End Sub
	
	''' <summary>
	''' Applies a selection change. It expects ity to hold the new type and ity1 the previous one,
	''' and the callers only call it when the two differ. Values outside 1 to 6 simply match no
	''' case, so nothing is enlarged or shrunk for them.
	''' </summary>
	Private Sub itt()
		Select Case ity
			Case 1
				' The picture doubles around its own centre, with the arithmetic done in twips and
				' converted back to pixels. For example, Left 100 and Width 40 become Left 100 -
				' 20 = 80 and Width 80, so the centre stays at 120. The same applies vertically.
				Image1.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image1.Left) - Compatibility.VB6.Support.PixelsToTwipsX(Image1.Width) / 2)
				Image1.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image1.Width) * 2)
				Image1.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image1.Top) - Compatibility.VB6.Support.PixelsToTwipsY(Image1.Height) / 2)
				Image1.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image1.Height) * 2)
				sys9 = sys8
				Label1.ForeColor = Color.White
				Frame10.Enabled = True
				Frame11.Enabled = False
				Frame12.Enabled = False
				Frame13.Enabled = False
				' The handlers are called directly because nothing here changes those boxes' check
				' state, so no CheckStateChanged event would fire on its own.
				Check2_CheckStateChanged(Check2, New System.EventArgs())
				Check5_CheckStateChanged(Check5, New System.EventArgs())
				Check15_CheckStateChanged(Check15, New System.EventArgs())
				Check16_CheckStateChanged(Check16, New System.EventArgs())
				Check17_CheckStateChanged(Check17, New System.EventArgs())
				Check25_CheckStateChanged(Check25, New System.EventArgs())
				Check26_CheckStateChanged(Check26, New System.EventArgs())
			Case 2
				Image5.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image5.Left) - Compatibility.VB6.Support.PixelsToTwipsX(Image5.Width) / 2)
				Image5.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image5.Width) * 2)
				Image5.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image5.Top) - Compatibility.VB6.Support.PixelsToTwipsY(Image5.Height) / 2)
				Image5.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image5.Height) * 2)
				Label2.ForeColor = Color.White
				Frame10.Enabled = True
				Frame11.Enabled = False
				Frame12.Enabled = False
				Frame13.Enabled = False
				Check2_CheckStateChanged(Check2, New System.EventArgs())
				Check5_CheckStateChanged(Check5, New System.EventArgs())
				Check15_CheckStateChanged(Check15, New System.EventArgs())
				Check16_CheckStateChanged(Check16, New System.EventArgs())
				Check17_CheckStateChanged(Check17, New System.EventArgs())
				Check25_CheckStateChanged(Check25, New System.EventArgs())
				Check26_CheckStateChanged(Check26, New System.EventArgs())
			Case 3
				Image3.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image3.Left) - Compatibility.VB6.Support.PixelsToTwipsX(Image3.Width) / 2)
				Image3.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image3.Width) * 2)
				Image3.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image3.Top) - Compatibility.VB6.Support.PixelsToTwipsY(Image3.Height) / 2)
				Image3.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image3.Height) * 2)
				Label3.ForeColor = Color.White
				Frame10.Enabled = True
				Frame11.Enabled = False
				Frame12.Enabled = True
				Frame13.Enabled = False
				' Option1 is checked and its handler is then called explicitly. If Option1 was
				' already checked, setting Checked again raises no CheckedChanged, so the handler
				' still runs for the new type.
				Option1.Checked = True
				Option1_CheckedChanged(Option1, New System.EventArgs())
				Check2_CheckStateChanged(Check2, New System.EventArgs())
				Check29_CheckStateChanged(Check29, New System.EventArgs())
				Check30_CheckStateChanged(Check30, New System.EventArgs())
				Check5_CheckStateChanged(Check5, New System.EventArgs())
				Check15_CheckStateChanged(Check15, New System.EventArgs())
				Check16_CheckStateChanged(Check16, New System.EventArgs())
				Check17_CheckStateChanged(Check17, New System.EventArgs())
				Check25_CheckStateChanged(Check25, New System.EventArgs())
				Check26_CheckStateChanged(Check26, New System.EventArgs())
			Case 4
				Image2.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image2.Left) - Compatibility.VB6.Support.PixelsToTwipsX(Image2.Width) / 2)
				Image2.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image2.Width) * 2)
				Image2.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image2.Top) - Compatibility.VB6.Support.PixelsToTwipsY(Image2.Height) / 2)
				Image2.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image2.Height) * 2)
				Label4.ForeColor = Color.White
				Frame10.Enabled = True
				Frame11.Enabled = False
				Frame12.Enabled = True
				Frame13.Enabled = False
				' Type 4 selects Option2; the Option1 handler, given the checked button, re-evaluates
				' the pair after the change.
				Option2.Checked = True
				Option1_CheckedChanged(Option2, New System.EventArgs())
				Check2_CheckStateChanged(Check2, New System.EventArgs())
				Check29_CheckStateChanged(Check29, New System.EventArgs())
				Check5_CheckStateChanged(Check5, New System.EventArgs())
				Check15_CheckStateChanged(Check15, New System.EventArgs())
				Check16_CheckStateChanged(Check16, New System.EventArgs())
				Check17_CheckStateChanged(Check17, New System.EventArgs())
				Check25_CheckStateChanged(Check25, New System.EventArgs())
				Check26_CheckStateChanged(Check26, New System.EventArgs())
			Case 5
				Image6.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image6.Left) - Compatibility.VB6.Support.PixelsToTwipsX(Image6.Width) / 2)
				Image6.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image6.Width) * 2)
				Image6.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image6.Top) - Compatibility.VB6.Support.PixelsToTwipsY(Image6.Height) / 2)
				Image6.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image6.Height) * 2)
				Label5.ForeColor = Color.White
				' Types 5 and 6 are the only ones that disable Frame10 and enable Frame11 and
				' Frame13.
				Frame10.Enabled = False
				Frame11.Enabled = True
				Frame12.Enabled = True
				Frame13.Enabled = True
				Check5_CheckStateChanged(Check5, New System.EventArgs())
				Check15_CheckStateChanged(Check15, New System.EventArgs())
				Check16_CheckStateChanged(Check16, New System.EventArgs())
				Check17_CheckStateChanged(Check17, New System.EventArgs())
				Check25_CheckStateChanged(Check25, New System.EventArgs())
				Check26_CheckStateChanged(Check26, New System.EventArgs())
			Case 6
				Image4.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image4.Left) - Compatibility.VB6.Support.PixelsToTwipsX(Image4.Width) / 2)
				Image4.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image4.Width) * 2)
				Image4.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image4.Top) - Compatibility.VB6.Support.PixelsToTwipsY(Image4.Height) / 2)
				Image4.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image4.Height) * 2)
				Label6.ForeColor = Color.White
				Frame10.Enabled = False
				Frame11.Enabled = True
				Frame12.Enabled = False
				Frame13.Enabled = True
				Check5_CheckStateChanged(Check5, New System.EventArgs())
				Check15_CheckStateChanged(Check15, New System.EventArgs())
				Check16_CheckStateChanged(Check16, New System.EventArgs())
				Check17_CheckStateChanged(Check17, New System.EventArgs())
				Check25_CheckStateChanged(Check25, New System.EventArgs())
				Check26_CheckStateChanged(Check26, New System.EventArgs())
		End Select
		
		' Runs after the new picture is enlarged and undoes that enlargement for the previous
		' type. If ity1 is not 1 to 6, no picture is shrunk.
		Select Case ity1
			Case 1
				' This reverses the doubling by moving Left right a quarter of the doubled width,
				' then halving. For example, Left 80 and Width 80 become Left 80 + 20 = 100 and
				' Width 40. When the halves are not whole pixels, the rounding in the twip and
				' pixel conversions may shift the result by a pixel.
				Image1.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image1.Left) + Compatibility.VB6.Support.PixelsToTwipsX(Image1.Width) / 4)
				Image1.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image1.Width) / 2)
				Image1.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image1.Top) + Compatibility.VB6.Support.PixelsToTwipsY(Image1.Height) / 4)
				Image1.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image1.Height) / 2)
				' The label goes back to black to mark that this type is no longer selected.
				Label1.ForeColor = Color.Black
			Case 2
				Image5.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image5.Left) + Compatibility.VB6.Support.PixelsToTwipsX(Image5.Width) / 4)
				Image5.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image5.Width) / 2)
				Image5.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image5.Top) + Compatibility.VB6.Support.PixelsToTwipsY(Image5.Height) / 4)
				Image5.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image5.Height) / 2)
				Label2.ForeColor = Color.Black
			Case 3
				Image3.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image3.Left) + Compatibility.VB6.Support.PixelsToTwipsX(Image3.Width) / 4)
				Image3.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image3.Width) / 2)
				Image3.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image3.Top) + Compatibility.VB6.Support.PixelsToTwipsY(Image3.Height) / 4)
				Image3.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image3.Height) / 2)
				Label3.ForeColor = Color.Black
			Case 4
				Image2.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image2.Left) + Compatibility.VB6.Support.PixelsToTwipsX(Image2.Width) / 4)
				Image2.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image2.Width) / 2)
				Image2.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image2.Top) + Compatibility.VB6.Support.PixelsToTwipsY(Image2.Height) / 4)
				Image2.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image2.Height) / 2)
				Label4.ForeColor = Color.Black
			Case 5
				Image6.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image6.Left) + Compatibility.VB6.Support.PixelsToTwipsX(Image6.Width) / 4)
				Image6.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image6.Width) / 2)
				Image6.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image6.Top) + Compatibility.VB6.Support.PixelsToTwipsY(Image6.Height) / 4)
				Image6.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image6.Height) / 2)
				Label5.ForeColor = Color.Black
			Case 6
				Image4.Left = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image4.Left) + Compatibility.VB6.Support.PixelsToTwipsX(Image4.Width) / 4)
				Image4.Width = Compatibility.VB6.Support.TwipsToPixelsX(Compatibility.VB6.Support.PixelsToTwipsX(Image4.Width) / 2)
				Image4.Top = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image4.Top) + Compatibility.VB6.Support.PixelsToTwipsY(Image4.Height) / 4)
				Image4.Height = Compatibility.VB6.Support.TwipsToPixelsY(Compatibility.VB6.Support.PixelsToTwipsY(Image4.Height) / 2)
				Label6.ForeColor = Color.Black
				
		End Select
		
	End Sub
End Class
