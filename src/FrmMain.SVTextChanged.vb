' Validates and recolors the numbered value text boxes on the main form whenever their text
' changes, using one shared handler that recovers each box's number from its control name. Boxes
' 1, 2, 99 and 100 get range checks that rewrite out-of-range text. Box 1 also clears the Mask,
' Data and MPdata displays, and the copies from boxes 1 and 2 into 99 and 100 re-enter this
' handler. Boxes 99 and 100 decide whether WriteAll is enabled, based on PicVer and boxes 1 and 2.
' Any other box is tinted according to BackgroundColor, and all of this happens only while
' Calculation is true.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' While this flag is True the handler returns at once, so text set on the boxes then is
	''' neither checked nor recolored.
	''' </summary>
	Private ReadOnly IsInitializing As Boolean
	''' <summary>
	''' Picks the tint for an edited ordinary box in the Case Else branch; values 1 through 7 each
	''' have their own color.
	''' </summary>
	Dim BackgroundColor As Byte
	''' <summary>
	''' Every box shares this handler, so the box's number must come from its name rather than from
	''' the event.
	''' </summary>
	Private Sub TxtSV_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSV_51.TextChanged, txtSV_52.TextChanged, txtSV_53.TextChanged, txtSV_3.TextChanged, txtSV_5.TextChanged, txtSV_4.TextChanged, txtSV_130.TextChanged, txtSV_129.TextChanged, txtSV_128.TextChanged, txtSV_124.TextChanged, txtSV_121.TextChanged, txtSV_118.TextChanged, txtSV_115.TextChanged, txtSV_112.TextChanged, txtSV_109.TextChanged, txtSV_106.TextChanged, txtSV_103.TextChanged, txtSV_123.TextChanged, txtSV_122.TextChanged, txtSV_120.TextChanged, txtSV_119.TextChanged, txtSV_117.TextChanged, txtSV_116.TextChanged, txtSV_114.TextChanged, txtSV_113.TextChanged, txtSV_111.TextChanged, txtSV_110.TextChanged, txtSV_108.TextChanged, txtSV_107.TextChanged, txtSV_105.TextChanged, txtSV_104.TextChanged, txtSV_102.TextChanged, txtSV_101.TextChanged, txtSV_177.TextChanged, txtSV_125.TextChanged, txtSV_127.TextChanged, txtSV_100.TextChanged, txtSV_99.TextChanged, txtSV_2.TextChanged, txtSV_1.TextChanged, txtSV_0.TextChanged, txtSV_170.TextChanged, txtSV_171.TextChanged, txtSV_172.TextChanged, txtSV_95.TextChanged, txtSV_94.TextChanged, txtSV_93.TextChanged, txtSV_47.TextChanged, txtSV_46.TextChanged, txtSV_45.TextChanged, txtSV_167.TextChanged, txtSV_168.TextChanged, txtSV_169.TextChanged, txtSV_92.TextChanged, txtSV_91.TextChanged, txtSV_90.TextChanged, txtSV_44.TextChanged, txtSV_43.TextChanged, txtSV_42.TextChanged, txtSV_164.TextChanged, txtSV_165.TextChanged, txtSV_166.TextChanged, txtSV_89.TextChanged, txtSV_88.TextChanged, txtSV_87.TextChanged, txtSV_41.TextChanged, txtSV_40.TextChanged, txtSV_39.TextChanged, txtSV_161.TextChanged, txtSV_162.TextChanged, txtSV_163.TextChanged, txtSV_86.TextChanged, txtSV_85.TextChanged, txtSV_84.TextChanged, txtSV_38.TextChanged, txtSV_37.TextChanged, txtSV_36.TextChanged, txtSV_158.TextChanged, txtSV_159.TextChanged, txtSV_160.TextChanged, txtSV_83.TextChanged, txtSV_82.TextChanged, txtSV_81.TextChanged, txtSV_35.TextChanged, txtSV_34.TextChanged, txtSV_33.TextChanged, txtSV_155.TextChanged, txtSV_156.TextChanged, txtSV_157.TextChanged, txtSV_80.TextChanged, txtSV_79.TextChanged, txtSV_78.TextChanged, txtSV_32.TextChanged, txtSV_31.TextChanged, txtSV_30.TextChanged, txtSV_152.TextChanged, txtSV_153.TextChanged, txtSV_154.TextChanged, txtSV_77.TextChanged, txtSV_76.TextChanged, txtSV_75.TextChanged, txtSV_29.TextChanged, txtSV_28.TextChanged, txtSV_27.TextChanged, txtSV_149.TextChanged, txtSV_150.TextChanged, txtSV_151.TextChanged, txtSV_74.TextChanged, txtSV_73.TextChanged, txtSV_72.TextChanged, txtSV_26.TextChanged, txtSV_25.TextChanged, txtSV_24.TextChanged, txtSV_146.TextChanged, txtSV_147.TextChanged, txtSV_148.TextChanged, txtSV_71.TextChanged, txtSV_70.TextChanged, txtSV_69.TextChanged, txtSV_23.TextChanged, txtSV_22.TextChanged, txtSV_21.TextChanged, txtSV_143.TextChanged, txtSV_144.TextChanged, txtSV_145.TextChanged, txtSV_68.TextChanged, txtSV_67.TextChanged, txtSV_66.TextChanged, txtSV_20.TextChanged, txtSV_19.TextChanged, txtSV_18.TextChanged, txtSV_140.TextChanged, txtSV_141.TextChanged, txtSV_142.TextChanged, txtSV_65.TextChanged, txtSV_64.TextChanged, txtSV_63.TextChanged, txtSV_17.TextChanged, txtSV_16.TextChanged, txtSV_15.TextChanged, txtSV_137.TextChanged, txtSV_138.TextChanged, txtSV_139.TextChanged, txtSV_62.TextChanged, txtSV_61.TextChanged, txtSV_60.TextChanged, txtSV_14.TextChanged, txtSV_13.TextChanged, txtSV_12.TextChanged, txtSV_134.TextChanged, txtSV_135.TextChanged, txtSV_136.TextChanged, txtSV_59.TextChanged, txtSV_58.TextChanged, txtSV_57.TextChanged, txtSV_11.TextChanged, txtSV_10.TextChanged, txtSV_9.TextChanged, txtSV_56.TextChanged, txtSV_55.TextChanged, txtSV_54.TextChanged, txtSV_8.TextChanged, txtSV_7.TextChanged, txtSV_6.TextChanged, txtSV_131.TextChanged, txtSV_132.TextChanged, txtSV_133.TextChanged, txtSV_173.TextChanged, txtSV_174.TextChanged, txtSV_175.TextChanged, txtSV_98.TextChanged, txtSV_97.TextChanged, txtSV_96.TextChanged, txtSV_50.TextChanged, txtSV_49.TextChanged, txtSV_48.TextChanged, txtSV_126.TextChanged, txtSV_176.TextChanged
		If IsInitializing Then Return
		Dim Index As Short
		Dim SvIndex As Integer
		Dim i As Byte
		Dim IndexText As String
		' Takes everything after the six-character prefix, for example "txtSV_51" (length 8) gives
		' Mid(name, 7, 2) = "51".
		IndexText = VB.Mid(CType(eventSender, System.Windows.Forms.Control).Name, 7, VB.Len(CType(eventSender, System.Windows.Forms.Control).Name) - 6)
		SvIndex = 0
		' If the suffix is not a number, TryParse leaves SvIndex at 0, so the box is treated like
		' box 0.
		Integer.TryParse(IndexText, SvIndex)
		Index = SvIndex
		If Calculation Then
			' Any failing statement below, such as CDbl on empty or non-numeric text, is skipped
			' and processing continues; the error stays in Err until the report at the end.
			On Error Resume Next
			Select Case Index
				Case 0
					txtSV(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
				Case 1, 2 'function CV81 or CV82 changed
					If Index = 1 Then 'function
						' Values of 80, above 127 or below 1 become 81. Setting Text re-enters
						' this handler for the same box, and since 81 passes this check the nested
						' call leaves it alone.
						If CDbl(txtSV(Index).Text) = 80 Or CDbl(txtSV(Index).Text) > 127 Or CDbl(txtSV(Index).Text) < 1 Then
							txtSV(Index).Text = 81
						End If
						Mask(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
						Mask(1).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
						Data(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
						Data(1).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
						' i is a Byte, so these loops stay within its 0 to 255 range.
						For i = 1 To 16
							MPdata(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
							MPdata(i).Text = " "
						Next i
					Else
						' Resets to 1 when the value is above 127, below 1 while frmMultiport is
						' hidden, or whenever PicVer is from 135 up to but not including 146.
						If CDbl(txtSV(Index).Text) > 127 Or (CDbl(txtSV(Index).Text) < 1 And Not frmMultiport.Visible) Or (CDbl(PicVer.Text) < 146 And CDbl(PicVer.Text) >= 135) Then
							txtSV(Index).Text = 1 'function address
						End If
					End If
					' Boxes 99 and 100 are left out of both reset loops because they are refilled
					' just below.
					For i = 0 To 98
						txtSV(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
					Next
					For i = 101 To 124
						txtSV(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
					Next
					PicVer.BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
					' Copying into box 99 raises its own TextChanged, which runs Case 99 and
					' updates WriteAll.
					txtSV(99).Text = txtSV(1).Text
					' The copy is skipped at 127 and above: a 127 in box 2 passes its own check
					' but is not copied, because box 100 only accepts up to 126.
					If CDbl(txtSV(2).Text) < 127 Then txtSV(100).Text = txtSV(2).Text
					For i = 5 To 12
						Testbutton(i).Enabled = False
					Next
				Case 99
					If CDbl(txtSV(Index).Text) = 80 Or CDbl(txtSV(Index).Text) > 127 Or CDbl(txtSV(Index).Text) < 1 Then
						txtSV(99).Text = 81
					End If
					' The test reads boxes 1 and 2, not this box. For example, with PicVer 210,
					' box 1 at 81 and box 2 at 1, WriteAll is enabled; if box 2 is 5, it is
					' disabled.
					If (CDbl(PicVer.Text) >= 200) And ((CDbl(txtSV(1).Text) <> 81) Or (CDbl(txtSV(2).Text) <> 1)) Then
						WriteAll.Enabled = False
					Else
						WriteAll.Enabled = True
					End If
				Case 100
					' And binds tighter than Or, so the PicVer range of 135 to 145 forms one term
					' on its own, separate from the 1 to 126 limits.
					If CDbl(txtSV(Index).Text) > 126 Or CDbl(txtSV(Index).Text) < 1 Or CDbl(PicVer.Text) < 146 And CDbl(PicVer.Text) >= 135 Then
						txtSV(100).Text = 1
					End If
					If (CDbl(PicVer.Text) >= 200) And ((CDbl(txtSV(1).Text) <> 81) Or (CDbl(txtSV(2).Text) <> 1)) Then
						WriteAll.Enabled = False
					Else
						WriteAll.Enabled = True
					End If
				Case Else
					' Any BackgroundColor outside 1 to 7, including the field's initial 0, gets
					' the same color the reset branches use.
					Select Case BackgroundColor
						Case 1
							txtSV(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80FFFF)
						Case 2
							txtSV(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0FFC0)
						Case 3
							txtSV(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
						Case 4
							txtSV(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
						Case 5
							txtSV(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H80C0FF)
						Case 6
							txtSV(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0FF)
						Case 7
							txtSV(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFC0C0)
						Case Else
							txtSV(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HEFFFFF)
					End Select
			End Select
		End If 'Calculation
		' Shows the error trapped under Resume Next with a fixed title. When Calculation is False
		' no handler is set, and Err.Number is checked as it already stands.
		If Err.Number Then MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "RENVETO09")
	End Sub
End Class
