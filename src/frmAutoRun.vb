Option Compare Text
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmAutoRun
	Inherits System.Windows.Forms.Form

	Const mcnMAX_KEYS As Short = 4
	Const mcsINF_FILE As String = "autorun.inf"
	Const mcsDELIM_EXE As String = "$(root)\"
	Const mcsAUTORUN As String = "autorun"
	'Exe App Info
	Const mcsAPP_INFO As String = "App Info"
	Const mcsDESCRIPTIONS As String = "Descriptions"

	'Inf Path
	Dim msAppPath As String
	Dim msInfPath As String

	'Labels
	Dim msLabel(mcnMAX_KEYS - 1) As String
	'Descript Strings
	Dim msDescr(mcnMAX_KEYS - 1) As String

	Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

	Public Function FetchInfKeyValue() As Short

		Dim lnLoop, lnComma As Short
		Dim lsLabel, lsTemp As String

		lsTemp = VBGetPrivateProfileString(mcsAPP_INFO, "1", msInfPath)
		Select Case lsTemp
			Case Is <> vbNullString
				Me.Text = lsTemp
		End Select

		' Key n of Descriptions fills label n-1, so keys 1 to 4 map to array slots 0 to 3. An
		' empty or missing key leaves the designer text in place.
		For lnLoop = 1 To mcnMAX_KEYS
			lsTemp = VBGetPrivateProfileString(mcsDESCRIPTIONS, Format(lnLoop, ""), msInfPath)
			Select Case lsTemp
				Case Is <> vbNullString
					'Get Comma index in string
					lnComma = InStr(lsTemp, ",")
					'If Comma is present then get LBL text and Descript
					Select Case lnComma
						' The label is the text before the first comma and the description is the
						' rest, e.g. "Browse This CD,Open the disc" gives "Browse This CD" and
						' "Open the disc".
						Case Is > 0
							lsLabel = Mid(lsTemp, 1, lnComma - 1)
							lblBtnText(lnLoop - 1).Text = lsLabel
							'Set internal array
							msLabel(lnLoop - 1) = lsLabel
							'Now get Descript
							msDescr(lnLoop - 1) = Mid(lsTemp, lnComma + 1, Len(lsTemp))
							'else if no comma use whole string for LBL
						Case Else
							lblBtnText(lnLoop - 1).Text = lsTemp
							msLabel(lnLoop - 1) = lsTemp
					End Select
			End Select
		Next lnLoop

	End Function

	Public Function FireIcon(ByRef Index As Short)
		Select Case Index
					Case 0
						'Shell of setup.jar
						' setup.jar is on the CD, in the program's folder.
						ChDir(msAppPath)
						' Hide starts java with no window shown, and Shell returns without
						' waiting, so End then closes the menu while the installer runs on.
						Shell("java -jar setup.jar", AppWinStyle.Hide)
						
						'End
						End
						
					Case 1
						frmOnlineDoc.ShowDialog()
					Case 2
						' "." opens the CD's folder, the program's own, in Explorer.
						ChDir(msAppPath)
						Shell("Explorer .", AppWinStyle.NormalFocus)
					Case 3
						frmBasis.ShowDialog()
		End Select
	End Function

	'UPGRADE_NOTE: Picture property picPointer1.Picture was upgraded to picPointer1.Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="4CA48032-ACB8-426F-A641-8EF81AAD4F8C"'
	'UPGRADE_NOTE: Picture property picPointer2.Picture was upgraded to picPointer2.Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="4CA48032-ACB8-426F-A641-8EF81AAD4F8C"'
	'UPGRADE_NOTE: Picture property picPointer3.Picture was upgraded to picPointer3.Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="4CA48032-ACB8-426F-A641-8EF81AAD4F8C"'
	'UPGRADE_NOTE: Picture property picPointer4.Picture was upgraded to picPointer4.Image. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="4CA48032-ACB8-426F-A641-8EF81AAD4F8C"'
	Public Function IconsOff() As Object
		If picPointer1.Visible Then
			picPointer1.Visible = False
		End If
		If picPointer2.Visible Then
			picPointer2.Visible = False
		End If
		If picPointer3.Visible Then
			picPointer3.Visible = False
		End If
		If picPointer4.Visible Then
			picPointer4.Visible = False
		End If
		lblDescr.Text = ""
		Return Nothing
	End Function

	Public Function IconsOn(ByRef Index As Short) As Object

		Dim i As Short

		' Shows only the pointer for Index and hides the other three. Index must be 0 to 3, or
		' msDescr(Index) throws.
		For i = 0 To 3
			If i = Index Then
				If i = 0 Then
					If Not picPointer1.Visible Then
						picPointer1.Visible = True
					End If
				End If
				If i = 1 Then
					If Not picPointer2.Visible Then
						picPointer2.Visible = True
					End If
				End If
				If i = 2 Then
					If Not picPointer3.Visible Then
						picPointer3.Visible = True
					End If
				End If
				If i = 3 Then
					If Not picPointer4.Visible Then
						picPointer4.Visible = True
					End If
				End If
			Else
				If i = 0 Then
					If picPointer1.Visible Then
						picPointer1.Visible = False
					End If
				End If
				If i = 1 Then
					If picPointer2.Visible Then
						picPointer2.Visible = False
					End If
				End If
				If i = 2 Then
					If picPointer3.Visible Then
						picPointer3.Visible = False
					End If
				End If
				If i = 3 Then
					If picPointer4.Visible Then
						picPointer4.Visible = False
					End If
				End If
			End If
		Next i
		lblDescr.Text = msDescr(Index)
		Return Nothing
	End Function

	Private Sub cmdBasis_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		frmBasis.ShowDialog()
	End Sub

	Private Sub cmdMktg_Click()
		frmMktg.ShowDialog()
	End Sub

	Private Sub Command1_Click()
		Dim Index As Short
		Index = 4
		FireIcon(Index)


	End Sub

	''' <summary>
	''' Centres the form on the primary screen, then builds the autorun.inf path from the program's
	''' own folder.
	''' </summary>
	Private Sub frmAutoRun_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		'center form
		Me.Left = VB6.TwipsToPixelsX(Int((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2))
		Me.Top = VB6.TwipsToPixelsY(Int((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2))


		'Set variables
		msAppPath = My.Application.Info.DirectoryPath
		' A drive root such as D:\ already ends in a backslash, so one is added only when it is
		' missing.
		If Strings.Right(msAppPath, 1) <> "\" Then
			msAppPath = msAppPath & "\"
		End If
		msInfPath = msAppPath & mcsINF_FILE

		'Get inf File values
		FetchInfKeyValue()

		'assign custom pointer cursor
		Dim bPointer As Bitmap

		bPointer = System.Drawing.Image.FromFile(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "cursor.bmp"))

		' White pixels become transparent so the pointer sits cleanly on the background image.
		bPointer.MakeTransparent(Color.White)

		picPointer1.Image = bPointer
		picPointer2.Image = bPointer
		picPointer3.Image = bPointer
		picPointer4.Image = bPointer

	End Sub

	''' <summary>
	''' Labels have their own MouseMove, so the pointer clears only when the mouse is over bare
	''' form.
	''' </summary>
	Private Sub frmAutoRun_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

		Call IconsOff()

	End Sub

	Private Sub lblBtnText_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblBtnText.DoubleClick
		' The index is the one set by SetIndex in the designer, 0 to 3.
		Dim Index As Short = lblBtnText.GetIndex(eventSender)

		Call FireIcon(Index)

		If Index = 4 Then
			frmBasis.ShowDialog()
		End If
	End Sub

	Private Sub lblBtnText_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblBtnText.MouseMove
		Dim Index As Short = lblBtnText.GetIndex(eventSender)

		Call IconsOn(Index)

	End Sub

	Private Sub picIcon2_DblClick(ByRef Index As Short)
		Call FireIcon(Index)

	End Sub

	Private Sub picIcon2_MouseMove(ByRef Index As Short, ByRef Button As Short, ByRef Shift As Short, ByRef x As Single, ByRef Y As Single)
		Call IconsOn(Index)

	End Sub

	Private Sub lblInstallOtherProducts_Click(ByRef Index As Short)
		frmBasis.ShowDialog()
	End Sub

	Private Sub _lblBtnText_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _lblBtnText_0.Click

	End Sub
End Class
