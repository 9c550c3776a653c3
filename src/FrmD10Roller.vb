''' <summary>
''' A form that rolls up to ten ten-sided dice and shows each result in its own numbered label. Opt1
''' to Opt9 choose how many dice are rolled, and any other state rolls ten. When the check box is
''' ticked, each die is also compared with the difficulty in ComboD, and the matching S label shows
''' Success, Botch or a blank. Both button handlers reset the labels to the same placeholders, so an
''' unused slot looks the same after Clear as after a roll. Randomize is called when the form loads,
''' once at the start of each roll, and again before every die after the first.
''' </summary>
Friend Class FrmD10Roller
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	''' <summary>
	''' All ten fields are Integer, because a VB declaration list without its own As clauses takes
	''' the type of the As that ends it. They start at 0 and hold the last value rolled for each
	''' slot. When a roll uses fewer dice, the higher fields keep older values, but each field is
	''' read only right after it is assigned in the same branch.
	''' </summary>
	Dim Int1, Int2, Int3, Int4, Int5, Int6, Int7, Int8, Int9, Int10 As Integer
	'Clears all the result labels
	Private Sub CmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdClear.Click
		' The "-" marks a die slot with no value. The roll handler writes the same placeholder
		' before rolling, so unused slots look the same after Clear as after a short roll.
		Label1.Text = "-"
		Label2.Text = "-"
		Label3.Text = "-"
		Label4.Text = "-"
		Label5.Text = "-"
		Label6.Text = "-"
		Label7.Text = "-"
		Label8.Text = "-"
		Label9.Text = "-"
		Label10.Text = "-"
		' The status labels get a single space, not an empty string, which matches what the roll
		' handler writes for a die that is neither a success nor a botch.
		Label1S.Text = " "
		Label2S.Text = " "
		Label3S.Text = " "
		Label4S.Text = " "
		Label5S.Text = " "
		Label6S.Text = " "
		Label7S.Text = " "
		Label8S.Text = " "
		Label9S.Text = " "
		Label10S.Text = " "
	End Sub

	'Main Roll Button
	Private Sub CmdRoll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdRoll.Click
		'randomize command
		Randomize()
		'clear labels
		Label1.Text = "-"
		' Every slot is reset before any die is rolled, so a roll of fewer dice than the last one
		' shows "-" above the new count instead of old numbers. For example, rolling 3 after
		' rolling 7 leaves Label4 to Label7 showing "-".
		Label2.Text = "-"
		Label3.Text = "-"
		Label4.Text = "-"
		Label5.Text = "-"
		Label6.Text = "-"
		Label7.Text = "-"
		Label8.Text = "-"
		Label9.Text = "-"
		Label10.Text = "-"
		' The status labels are blanked even in plain roll mode, so a Success or Botch left from
		' an earlier checked roll does not stay next to a new number.
		Label1S.Text = " "
		Label2S.Text = " "
		Label3S.Text = " "
		Label4S.Text = " "
		Label5S.Text = " "
		Label6S.Text = " "
		Label7S.Text = " "
		Label8S.Text = " "
		Label9S.Text = " "
		Label10S.Text = " "

		'only rolling
		If Check.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			'If only one die is to be rolled
			If Opt1.Checked = True Then
				' Rnd returns a value from 0 up to but not including 1, so Int(10 * Rnd()) is a
				' whole number from 0 to 9, each as likely, and adding 1 gives 1 to 10.
				Int1 = CInt(Int(10 * Rnd()) + 1)
				' This branch does not reseed because the handler already called Randomize before
				' the branches.
				Label1.Text = CStr(Int1)
				'if 2 dice are to be rolled
			ElseIf Opt2.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				' Randomize with no argument reseeds the generator from the system timer. That
				' reseed comes before each die after the first in every branch.
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				'if three dice are to be rolled
			ElseIf Opt3.Checked = True Then
				' The branches differ only in how many dice they roll. Die n always goes to Int n
				' and Label n, so branch k fills Label1 to Label k and leaves the rest at "-".
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				'if 4 dice are to be rolled
			ElseIf Opt4.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				'if 5 dice are to be rolled
			ElseIf Opt5.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				'if 6 dice to be rolled
			ElseIf Opt6.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				Randomize()
				Int6 = CInt(Int(10 * Rnd()) + 1)
				Label6.Text = CStr(Int6)
			ElseIf Opt7.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				Randomize()
				Int6 = CInt(Int(10 * Rnd()) + 1)
				Label6.Text = CStr(Int6)
				Randomize()
				Int7 = CInt(Int(10 * Rnd()) + 1)
				Label7.Text = CStr(Int7)
			ElseIf Opt8.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				Randomize()
				Int6 = CInt(Int(10 * Rnd()) + 1)
				Label6.Text = CStr(Int6)
				Randomize()
				Int7 = CInt(Int(10 * Rnd()) + 1)
				Label7.Text = CStr(Int7)
				Randomize()
				Int8 = CInt(Int(10 * Rnd()) + 1)
				Label8.Text = CStr(Int8)
			ElseIf Opt9.Checked = True Then
				' Nine dice, so only Label10 keeps its "-".
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				Randomize()
				Int6 = CInt(Int(10 * Rnd()) + 1)
				Label6.Text = CStr(Int6)
				Randomize()
				Int7 = CInt(Int(10 * Rnd()) + 1)
				Label7.Text = CStr(Int7)
				Randomize()
				Int8 = CInt(Int(10 * Rnd()) + 1)
				Label8.Text = CStr(Int8)
				Randomize()
				Int9 = CInt(Int(10 * Rnd()) + 1)
				Label9.Text = CStr(Int9)
			Else
				' This branch also runs when no option is selected. The designer checks none, so
				' that is the state until the shown form focuses Opt1, which checks it.
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				Randomize()
				Int6 = CInt(Int(10 * Rnd()) + 1)
				Label6.Text = CStr(Int6)
				Randomize()
				Int7 = CInt(Int(10 * Rnd()) + 1)
				Label7.Text = CStr(Int7)
				Randomize()
				Int8 = CInt(Int(10 * Rnd()) + 1)
				Label8.Text = CStr(Int8)
				Randomize()
				Int9 = CInt(Int(10 * Rnd()) + 1)
				Label9.Text = CStr(Int9)
				Randomize()
				Int10 = CInt(Int(10 * Rnd()) + 1)
				' Label10 is written only here, so it shows a number only when ten dice are
				' rolled.
				Label10.Text = CStr(Int10)
			End If
			'if checking against difficulties
		Else
			' The combo is editable, and text that is not a number can't be compared with a die,
			' so nothing is rolled until the difficulty is a number.
			If Not IsNumeric(ComboD.Text) Then
				' The labels were already reset above, so rejected text leaves every slot at "-",
				' every status blank and every Int field unchanged. No die is rolled until the
				' text passes IsNumeric.
				MsgBox("The difficulty must be a number.")
				Exit Sub
			End If
			'if 1 die to check
			If Opt1.Checked = True Then
				' From here on, each branch rolls the same number of dice as its plain-roll
				' counterpart and also sets each die's status label.
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				' Comparing an Integer with the combo text converts the text to a number, so the
				' test is numeric. A 10 against "6" is a success, even though "10" sorts below "6"
				' as a string.
				If Int1 >= ComboD.Text Then
					' The Success test comes before the Botch test, so a 1 is a Botch only when it
					' fails the difficulty. With difficulty "6", a 1 gives Botch, a 4 gives a
					' blank and a 6 gives Success. With difficulty "1" or lower, a rolled 1 passes
					' the first test and shows Success.
					Label1S.Text = "Success"
				ElseIf Int1 = 1 Then
					Label1S.Text = "Botch"
				Else
					' A die that meets neither test gets the same blank the reset wrote at the top
					' of the handler.
					Label1S.Text = " "
				End If
				'if 2 dice to check
			ElseIf Opt2.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				' Each die is judged on its own against the same difficulty text. No count of
				' successes is kept, and no botch cancels a success.
				If Int1 >= ComboD.Text Then
					Label1S.Text = "Success"
				ElseIf Int1 = 1 Then
					Label1S.Text = "Botch"
				Else
					Label1S.Text = " "
				End If
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				' Because the text is compared as a number, a decimal difficulty works too.
				' Against "5.5", a 6 is a Success and a 5 is not.
				If Int2 >= ComboD.Text Then
					Label2S.Text = "Success"
				ElseIf Int2 = 1 Then
					Label2S.Text = "Botch"
				Else
					Label2S.Text = " "
				End If
				'if 3 dice to check
			ElseIf Opt3.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				If Int1 >= ComboD.Text Then
					Label1S.Text = "Success"
				ElseIf Int1 = 1 Then
					Label1S.Text = "Botch"
				Else
					Label1S.Text = " "
				End If
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				If Int2 >= ComboD.Text Then
					Label2S.Text = "Success"
				ElseIf Int2 = 1 Then
					Label2S.Text = "Botch"
				Else
					Label2S.Text = " "
				End If
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				' A difficulty above 10 means no die can succeed. Against "11", each die shows
				' Botch on a 1 and a blank otherwise.
				If Int3 >= ComboD.Text Then
					Label3S.Text = "Success"
				ElseIf Int3 = 1 Then
					Label3S.Text = "Botch"
				Else
					Label3S.Text = " "
				End If
				'if 4 dice to check
			ElseIf Opt4.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				If Int1 >= ComboD.Text Then
					Label1S.Text = "Success"
				ElseIf Int1 = 1 Then
					Label1S.Text = "Botch"
				Else
					Label1S.Text = " "
				End If
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				If Int2 >= ComboD.Text Then
					Label2S.Text = "Success"
				ElseIf Int2 = 1 Then
					Label2S.Text = "Botch"
				Else
					Label2S.Text = " "
				End If
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				If Int3 >= ComboD.Text Then
					Label3S.Text = "Success"
				ElseIf Int3 = 1 Then
					Label3S.Text = "Botch"
				Else
					Label3S.Text = " "
				End If
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				' The fourth die repeats the same roll, show and judge steps, with its result
				' written only to Label4 and Label4S.
				If Int4 >= ComboD.Text Then
					Label4S.Text = "Success"
				ElseIf Int4 = 1 Then
					Label4S.Text = "Botch"
				Else
					Label4S.Text = " "
				End If
				'if 5 dice to check
			ElseIf Opt5.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				If Int1 >= ComboD.Text Then
					Label1S.Text = "Success"
				ElseIf Int1 = 1 Then
					Label1S.Text = "Botch"
				Else
					Label1S.Text = " "
				End If
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				If Int2 >= ComboD.Text Then
					Label2S.Text = "Success"
				ElseIf Int2 = 1 Then
					Label2S.Text = "Botch"
				Else
					Label2S.Text = " "
				End If
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				If Int3 >= ComboD.Text Then
					Label3S.Text = "Success"
				ElseIf Int3 = 1 Then
					Label3S.Text = "Botch"
				Else
					Label3S.Text = " "
				End If
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				If Int4 >= ComboD.Text Then
					Label4S.Text = "Success"
				ElseIf Int4 = 1 Then
					Label4S.Text = "Botch"
				Else
					Label4S.Text = " "
				End If
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				' With five dice checked, statuses fill Label1S to Label5S. The higher status
				' labels stay blank from the reset.
				If Int5 >= ComboD.Text Then
					Label5S.Text = "Success"
				ElseIf Int5 = 1 Then
					Label5S.Text = "Botch"
				Else
					Label5S.Text = " "
				End If
				'if 6 dice to check
			ElseIf Opt6.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				If Int1 >= ComboD.Text Then
					Label1S.Text = "Success"
				ElseIf Int1 = 1 Then
					Label1S.Text = "Botch"
				Else
					Label1S.Text = " "
				End If
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				If Int2 >= ComboD.Text Then
					Label2S.Text = "Success"
				ElseIf Int2 = 1 Then
					Label2S.Text = "Botch"
				Else
					Label2S.Text = " "
				End If
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				If Int3 >= ComboD.Text Then
					Label3S.Text = "Success"
				ElseIf Int3 = 1 Then
					Label3S.Text = "Botch"
				Else
					Label3S.Text = " "
				End If
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				If Int4 >= ComboD.Text Then
					Label4S.Text = "Success"
				ElseIf Int4 = 1 Then
					Label4S.Text = "Botch"
				Else
					Label4S.Text = " "
				End If
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				If Int5 >= ComboD.Text Then
					Label5S.Text = "Success"
				ElseIf Int5 = 1 Then
					Label5S.Text = "Botch"
				Else
					Label5S.Text = " "
				End If
				Randomize()
				Int6 = CInt(Int(10 * Rnd()) + 1)
				Label6.Text = CStr(Int6)
				' The sixth die follows the same order: reseed, roll, show the number, then judge
				' it.
				If Int6 >= ComboD.Text Then
					Label6S.Text = "Success"
				ElseIf Int6 = 1 Then
					Label6S.Text = "Botch"
				Else
					Label6S.Text = " "
				End If
				'if 7 dice to check
			ElseIf Opt7.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				If Int1 >= ComboD.Text Then
					Label1S.Text = "Success"
				ElseIf Int1 = 1 Then
					Label1S.Text = "Botch"
				Else
					Label1S.Text = " "
				End If
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				If Int2 >= ComboD.Text Then
					Label2S.Text = "Success"
				ElseIf Int2 = 1 Then
					Label2S.Text = "Botch"
				Else
					Label2S.Text = " "
				End If
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				If Int3 >= ComboD.Text Then
					Label3S.Text = "Success"
				ElseIf Int3 = 1 Then
					Label3S.Text = "Botch"
				Else
					Label3S.Text = " "
				End If
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				If Int4 >= ComboD.Text Then
					Label4S.Text = "Success"
				ElseIf Int4 = 1 Then
					Label4S.Text = "Botch"
				Else
					Label4S.Text = " "
				End If
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				If Int5 >= ComboD.Text Then
					Label5S.Text = "Success"
				ElseIf Int5 = 1 Then
					Label5S.Text = "Botch"
				Else
					Label5S.Text = " "
				End If
				Randomize()
				Int6 = CInt(Int(10 * Rnd()) + 1)
				Label6.Text = CStr(Int6)
				If Int6 >= ComboD.Text Then
					Label6S.Text = "Success"
				ElseIf Int6 = 1 Then
					Label6S.Text = "Botch"
				Else
					Label6S.Text = " "
				End If
				Randomize()
				Int7 = CInt(Int(10 * Rnd()) + 1)
				Label7.Text = CStr(Int7)
				' A negative difficulty such as "-3" makes every die a Success, including a rolled
				' 1, because the Success test runs first.
				If Int7 >= ComboD.Text Then
					Label7S.Text = "Success"
				ElseIf Int7 = 1 Then
					Label7S.Text = "Botch"
				Else
					Label7S.Text = " "
				End If
				'if 8 dice to check
			ElseIf Opt8.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				If Int1 >= ComboD.Text Then
					Label1S.Text = "Success"
				ElseIf Int1 = 1 Then
					Label1S.Text = "Botch"
				Else
					Label1S.Text = " "
				End If
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				If Int2 >= ComboD.Text Then
					Label2S.Text = "Success"
				ElseIf Int2 = 1 Then
					Label2S.Text = "Botch"
				Else
					Label2S.Text = " "
				End If
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				If Int3 >= ComboD.Text Then
					Label3S.Text = "Success"
				ElseIf Int3 = 1 Then
					Label3S.Text = "Botch"
				Else
					Label3S.Text = " "
				End If
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				If Int4 >= ComboD.Text Then
					Label4S.Text = "Success"
				ElseIf Int4 = 1 Then
					Label4S.Text = "Botch"
				Else
					Label4S.Text = " "
				End If
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				If Int5 >= ComboD.Text Then
					Label5S.Text = "Success"
				ElseIf Int5 = 1 Then
					Label5S.Text = "Botch"
				Else
					Label5S.Text = " "
				End If
				Randomize()
				Int6 = CInt(Int(10 * Rnd()) + 1)
				Label6.Text = CStr(Int6)
				If Int6 >= ComboD.Text Then
					Label6S.Text = "Success"
				ElseIf Int6 = 1 Then
					Label6S.Text = "Botch"
				Else
					Label6S.Text = " "
				End If
				Randomize()
				Int7 = CInt(Int(10 * Rnd()) + 1)
				Label7.Text = CStr(Int7)
				If Int7 >= ComboD.Text Then
					Label7S.Text = "Success"
				ElseIf Int7 = 1 Then
					Label7S.Text = "Botch"
				Else
					Label7S.Text = " "
				End If
				Randomize()
				Int8 = CInt(Int(10 * Rnd()) + 1)
				Label8.Text = CStr(Int8)
				' The eighth die's status goes only to Label8S, since each status label is tied to
				' its own die.
				If Int8 >= ComboD.Text Then
					Label8S.Text = "Success"
				ElseIf Int8 = 1 Then
					Label8S.Text = "Botch"
				Else
					Label8S.Text = " "
				End If
				'if 9 dice to check
			ElseIf Opt9.Checked = True Then
				Int1 = CInt(Int(10 * Rnd()) + 1)
				Label1.Text = CStr(Int1)
				If Int1 >= ComboD.Text Then
					Label1S.Text = "Success"
				ElseIf Int1 = 1 Then
					Label1S.Text = "Botch"
				Else
					Label1S.Text = " "
				End If
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				If Int2 >= ComboD.Text Then
					Label2S.Text = "Success"
				ElseIf Int2 = 1 Then
					Label2S.Text = "Botch"
				Else
					Label2S.Text = " "
				End If
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				If Int3 >= ComboD.Text Then
					Label3S.Text = "Success"
				ElseIf Int3 = 1 Then
					Label3S.Text = "Botch"
				Else
					Label3S.Text = " "
				End If
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				If Int4 >= ComboD.Text Then
					Label4S.Text = "Success"
				ElseIf Int4 = 1 Then
					Label4S.Text = "Botch"
				Else
					Label4S.Text = " "
				End If
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				If Int5 >= ComboD.Text Then
					Label5S.Text = "Success"
				ElseIf Int5 = 1 Then
					Label5S.Text = "Botch"
				Else
					Label5S.Text = " "
				End If
				Randomize()
				Int6 = CInt(Int(10 * Rnd()) + 1)
				Label6.Text = CStr(Int6)
				If Int6 >= ComboD.Text Then
					Label6S.Text = "Success"
				ElseIf Int6 = 1 Then
					Label6S.Text = "Botch"
				Else
					Label6S.Text = " "
				End If
				Randomize()
				Int7 = CInt(Int(10 * Rnd()) + 1)
				Label7.Text = CStr(Int7)
				If Int7 >= ComboD.Text Then
					Label7S.Text = "Success"
				ElseIf Int7 = 1 Then
					Label7S.Text = "Botch"
				Else
					Label7S.Text = " "
				End If
				Randomize()
				Int8 = CInt(Int(10 * Rnd()) + 1)
				Label8.Text = CStr(Int8)
				If Int8 >= ComboD.Text Then
					Label8S.Text = "Success"
				ElseIf Int8 = 1 Then
					Label8S.Text = "Botch"
				Else
					Label8S.Text = " "
				End If
				Randomize()
				Int9 = CInt(Int(10 * Rnd()) + 1)
				Label9.Text = CStr(Int9)
				' In the nine-die branch, Label10 and Label10S keep the "-" and blank from the
				' reset.
				If Int9 >= ComboD.Text Then
					Label9S.Text = "Success"
				ElseIf Int9 = 1 Then
					Label9S.Text = "Botch"
				Else
					Label9S.Text = " "
				End If
				'if 10 dice to check
			Else
				' This branch also runs when no option is selected, before the shown form checks Opt1, so ten
				' dice are rolled and checked.
				Int1 = CInt(Int(10 * Rnd()) + 1)
				' Ten dice are rolled here, each checked against the difficulty in the same way as
				' in the smaller branches.
				Label1.Text = CStr(Int1)
				If Int1 >= ComboD.Text Then
					Label1S.Text = "Success"
				ElseIf Int1 = 1 Then
					Label1S.Text = "Botch"
				Else
					Label1S.Text = " "
				End If
				Randomize()
				Int2 = CInt(Int(10 * Rnd()) + 1)
				Label2.Text = CStr(Int2)
				If Int2 >= ComboD.Text Then
					Label2S.Text = "Success"
				ElseIf Int2 = 1 Then
					Label2S.Text = "Botch"
				Else
					Label2S.Text = " "
				End If
				Randomize()
				Int3 = CInt(Int(10 * Rnd()) + 1)
				Label3.Text = CStr(Int3)
				If Int3 >= ComboD.Text Then
					Label3S.Text = "Success"
				ElseIf Int3 = 1 Then
					Label3S.Text = "Botch"
				Else
					Label3S.Text = " "
				End If
				Randomize()
				Int4 = CInt(Int(10 * Rnd()) + 1)
				Label4.Text = CStr(Int4)
				If Int4 >= ComboD.Text Then
					Label4S.Text = "Success"
				ElseIf Int4 = 1 Then
					Label4S.Text = "Botch"
				Else
					Label4S.Text = " "
				End If
				Randomize()
				Int5 = CInt(Int(10 * Rnd()) + 1)
				Label5.Text = CStr(Int5)
				If Int5 >= ComboD.Text Then
					Label5S.Text = "Success"
				ElseIf Int5 = 1 Then
					Label5S.Text = "Botch"
				Else
					Label5S.Text = " "
				End If
				Randomize()
				Int6 = CInt(Int(10 * Rnd()) + 1)
				Label6.Text = CStr(Int6)
				If Int6 >= ComboD.Text Then
					Label6S.Text = "Success"
				ElseIf Int6 = 1 Then
					Label6S.Text = "Botch"
				Else
					Label6S.Text = " "
				End If
				Randomize()
				Int7 = CInt(Int(10 * Rnd()) + 1)
				Label7.Text = CStr(Int7)
				If Int7 >= ComboD.Text Then
					Label7S.Text = "Success"
				ElseIf Int7 = 1 Then
					Label7S.Text = "Botch"
				Else
					Label7S.Text = " "
				End If
				Randomize()
				Int8 = CInt(Int(10 * Rnd()) + 1)
				Label8.Text = CStr(Int8)
				If Int8 >= ComboD.Text Then
					Label8S.Text = "Success"
				ElseIf Int8 = 1 Then
					Label8S.Text = "Botch"
				Else
					Label8S.Text = " "
				End If
				Randomize()
				Int9 = CInt(Int(10 * Rnd()) + 1)
				Label9.Text = CStr(Int9)
				If Int9 >= ComboD.Text Then
					Label9S.Text = "Success"
				ElseIf Int9 = 1 Then
					Label9S.Text = "Botch"
				Else
					Label9S.Text = " "
				End If
				Randomize()
				Int10 = CInt(Int(10 * Rnd()) + 1)
				Label10.Text = CStr(Int10)
				' Label10S is set only in this branch, so a status for the tenth die appears only
				' on a ten-die checked roll.
				If Int10 >= ComboD.Text Then
					Label10S.Text = "Success"
				ElseIf Int10 = 1 Then
					Label10S.Text = "Botch"
				Else
					Label10S.Text = " "
				End If
			End If
		End If
	End Sub


	''' <summary>
	''' Seeds the generator from the system timer when the form loads. Each roll click reseeds again
	''' before drawing any die, so the first roll does not depend on this call alone.
	''' </summary>
	Private Sub FrmD10Roller_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Randomize()
	End Sub
End Class
