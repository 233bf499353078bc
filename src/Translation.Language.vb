' Loads translation text into this form's text boxes, numbered 2 to 33, and sets its group list,
' all from pipe-delimited files in the Config folder beside the executable. On load, the language
' file picks the group list's text, and the treport file fills boxes one line at a time by box
' number. Choosing a group reads a file named after it, either directly in Config or as
' Config\Report\<name>.txt. Each line of that file goes to FillTextBox, which spreads the line's
' fields across the boxes in order. The legacy FileOpen calls reuse file numbers 1 and 2, so each
' file is closed before its number is opened again.
Option Strict Off
Option Explicit On
Partial Public Class Translation
	Inherits System.Windows.Forms.Form
	
	Private Sub Translation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim fso As Object
		' Option Strict Off allows the late-bound FileExists calls on this COM object.
		fso = CreateObject("Scripting.FileSystemObject")
		If fso.FileExists(App_Path & "Config\language") Then
			'Language Setting
			
			If FileLen(App_Path & "Config\language") <> 0 Then
				FileOpen(2, App_Path & "Config\language", OpenMode.Input)
				' Every line whose first field is not "English" overwrites GroupList.Text, so the
				' last such line wins.
				Do Until EOF(2)
					Dim Readline As String
					Dim fields() As String
					Readline = LineInput(2)
					' Split on an empty line yields one empty field, so fields(0) always exists.
					fields = Split(Readline, "|")
					If fields(0) <> "English" Then
						GroupList.Text = fields(0)
					End If
				Loop 
				FileClose(2)
			End If
		End If
		
		If fso.FileExists(App_Path & "Config\treport") Then
			If FileLen(App_Path & "Config\treport") <> 0 Then
				FileOpen(1, App_Path & "Config\treport", OpenMode.Input)
				Do Until EOF(1)
					Dim Readline As String
					Dim fields() As String
					Readline = LineInput(1)
					fields = Split(Readline, "|")
					' Lines look like number|x|text, and fields(1) is never read; "5|x|Hello" puts
					' Hello into _TextPN_5. Numbers outside 2 to 33 are ignored, and a line with
					' fewer than three fields raises because this handler has no error trap.
					Select Case fields(0)
						Case "2"
							_TextPN_2.Text = fields(2)
						Case "3"
							_TextPN_3.Text = fields(2)
						Case "4"
							_TextPN_4.Text = fields(2)
						Case "5"
							_TextPN_5.Text = fields(2)
						Case "6"
							_TextPN_6.Text = fields(2)
						Case "7"
							_TextPN_7.Text = fields(2)
						Case "8"
							_TextPN_8.Text = fields(2)
						Case "9"
							_TextPN_9.Text = fields(2)
						Case "10"
							_TextPN_10.Text = fields(2)
						Case "11"
							_TextPN_11.Text = fields(2)
						Case "12"
							_TextPN_12.Text = fields(2)
						Case "13"
							_TextPN_13.Text = fields(2)
						Case "14"
							_TextPN_14.Text = fields(2)
						Case "15"
							_TextPN_15.Text = fields(2)
						Case "16"
							_TextPN_16.Text = fields(2)
						Case "17"
							_TextPN_17.Text = fields(2)
						Case "18"
							_TextPN_18.Text = fields(2)
						Case "19"
							_TextPN_19.Text = fields(2)
						Case "20"
							_TextPN_20.Text = fields(2)
						Case "21"
							_TextPN_21.Text = fields(2)
						Case "22"
							_TextPN_22.Text = fields(2)
						Case "23"
							_TextPN_23.Text = fields(2)
						Case "24"
							_TextPN_24.Text = fields(2)
						Case "25"
							_TextPN_25.Text = fields(2)
						Case "26"
							_TextPN_26.Text = fields(2)
						Case "27"
							_TextPN_27.Text = fields(2)
						Case "28"
							_TextPN_28.Text = fields(2)
						Case "29"
							_TextPN_29.Text = fields(2)
						Case "30"
							_TextPN_30.Text = fields(2)
						Case "31"
							_TextPN_31.Text = fields(2)
						Case "32"
							_TextPN_32.Text = fields(2)
						Case "33"
							_TextPN_33.Text = fields(2)
					End Select
				Loop 
				FileClose(1)
			End If
		End If
	End Sub
	
	
	Private Function App_Path() As String
		' Config paths are appended directly to this value, so they rely on it ending in a path
		' separator.
		App_Path = System.AppDomain.CurrentDomain.BaseDirectory
	End Function
	
	Private Sub FillTextBox(ByVal Tline As String)
		' A short line leaves the later boxes unchanged: "a|b" sets boxes 2 and 3, and the failed
		' index reads for boxes 4 to 33 are skipped. Fields beyond the 32nd are ignored.
		On Error Resume Next
		Dim x As Integer
		Dim fields() As String
		fields = Split(Tline, "|")
		' Box x always takes field x minus 2.
		For x = 2 To 33
			Select Case x
				Case 2
					_TextPN_2.Text = fields(0)
				Case 3
					_TextPN_3.Text = fields(1)
				Case 4
					_TextPN_4.Text = fields(2)
				Case 5
					_TextPN_5.Text = fields(3)
				Case 6
					_TextPN_6.Text = fields(4)
				Case 7
					_TextPN_7.Text = fields(5)
				Case 8
					_TextPN_8.Text = fields(6)
				Case 9
					_TextPN_9.Text = fields(7)
				Case 10
					_TextPN_10.Text = fields(8)
				Case 11
					_TextPN_11.Text = fields(9)
				Case 12
					_TextPN_12.Text = fields(10)
				Case 13
					_TextPN_13.Text = fields(11)
				Case 14
					_TextPN_14.Text = fields(12)
				Case 15
					_TextPN_15.Text = fields(13)
				Case 16
					_TextPN_16.Text = fields(14)
				Case 17
					_TextPN_17.Text = fields(15)
				Case 18
					_TextPN_18.Text = fields(16)
				Case 19
					_TextPN_19.Text = fields(17)
				Case 20
					_TextPN_20.Text = fields(18)
				Case 21
					_TextPN_21.Text = fields(19)
				Case 22
					_TextPN_22.Text = fields(20)
				Case 23
					_TextPN_23.Text = fields(21)
				Case 24
					_TextPN_24.Text = fields(22)
				Case 25
					_TextPN_25.Text = fields(23)
				Case 26
					_TextPN_26.Text = fields(24)
				Case 27
					_TextPN_27.Text = fields(25)
				Case 28
					_TextPN_28.Text = fields(26)
				Case 29
					_TextPN_29.Text = fields(27)
				Case 30
					_TextPN_30.Text = fields(28)
				Case 31
					_TextPN_31.Text = fields(29)
				Case 32
					_TextPN_32.Text = fields(30)
				Case 33
					_TextPN_33.Text = fields(31)
			End Select
		Next x
	End Sub
	
	Private Sub GroupList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupList.SelectedIndexChanged
		Dim fso As Object
		Dim Tline As String
		' Any failure, such as an open that fails, is passed over silently, leaving the boxes
		' partly filled.
		On Error Resume Next
		fso = CreateObject("Scripting.FileSystemObject")
		If fso.FileExists(App_Path & "Config\" & GroupList.Text) Then
			If fso.FileExists(App_Path & "Config\" & GroupList.Text) Then
				If FileLen(App_Path & "Config\" & GroupList.Text) <> 0 Then
					FileOpen(1, App_Path & "Config\" & GroupList.Text, OpenMode.Input)
					Tline = ""
					' Lines are applied in turn, so later lines overwrite boxes set by earlier
					' ones; an empty file leaves every box as it was.
					Do Until EOF(1)
						Tline = LineInput(1)
						FillTextBox(Tline)
					Loop 
					FileClose(1)
				End If
			Else 
				FillTextBox("||||||||||||||||||||||||||||||||")
			End If
		Else 
			' The fallback path adds the Report subfolder and a .txt extension to the group name.
			If fso.FileExists(App_Path & "Config\Report\" & GroupList.Text & ".txt") Then
				If FileLen(App_Path & "Config\Report\" & GroupList.Text & ".txt") <> 0 Then
					FileOpen(1, App_Path & "Config\Report\" & GroupList.Text & ".txt", OpenMode.Input)
					Tline = ""
					Do Until EOF(1)
						Tline = LineInput(1)
						FillTextBox(Tline)
					Loop 
					FileClose(1)
				End If
			Else 
				' Thirty-two pipes split into 33 empty fields, clearing boxes 2 to 33 when neither
				' file for the group exists.
				FillTextBox("||||||||||||||||||||||||||||||||")
			End If
			
		End If
		
	End Sub

End Class
