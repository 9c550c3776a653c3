Imports Xunit

' Each test shows a new form and clicks its buttons as a user would; the dice are random, so the
' rules are checked against whatever each die shows.
Public Class FrmD10RollerTests
	Implements IDisposable

	Private ReadOnly Form As New FrmD10Roller()

	Public Sub New()
		Form.Show()
	End Sub

	Public Sub Dispose() Implements IDisposable.Dispose
		Form.Dispose()
	End Sub

	Private Function Find(ByVal name As String) As Object
		Return Form.Controls.Find(name, True)(0)
	End Function

	Private Function Die(ByVal n As Integer) As String
		Return Find("Label" & n).Text
	End Function

	Private Function Status(ByVal n As Integer) As String
		Return Find("Label" & n & "S").Text.Trim()
	End Function

	Private Sub AssertEveryDieBlank()
		For n = 1 To 10
			Assert.Equal("-", Die(n))
			Assert.Equal("", Status(n))
		Next
	End Sub

	' Chooses the number of dice, rolls, and checks that only dice 1 to that number are shown.
	Private Sub RollAndCheck(ByVal dice As Integer, ByVal judge As Action(Of Integer, Integer))
		Find("Opt" & dice).PerformClick()
		Form.CmdRoll.PerformClick()
		For n = 1 To 10
			If n <= dice Then
				judge(n, Integer.Parse(Die(n)))
			Else
				Assert.Equal("-", Die(n))
				Assert.Equal("", Status(n))
			End If
		Next
	End Sub

	<Fact>
	Public Sub StartShowsEveryDieBlank()
		AssertEveryDieBlank()
	End Sub

	<Fact>
	Public Sub RollShowsOneToTenOnTheChosenDiceOnly()
		' A roll against a difficulty first leaves statuses that the plain rolls must blank.
		Form.Check.Checked = True
		Form.CmdRoll.PerformClick()
		Form.Check.Checked = False
		For dice = 10 To 1 Step -1
			RollAndCheck(dice, Sub(n, value)
				                   Assert.InRange(value, 1, 10)
				                   Assert.Equal("", Status(n))
			                   End Sub)
		Next
	End Sub

	<Fact>
	Public Sub RollAgainstADifficultyJudgesEachDieAsANumber()
		Form.Check.Checked = True
		Dim seen As New HashSet(Of Integer)
		For roll = 0 To 199
			RollAndCheck(10 - roll Mod 10, Sub(n, value)
				                               seen.Add(value)
				                               Assert.Equal(If(value >= 6, "Success", If(value = 1, "Botch", "")), Status(n))
			                               End Sub)
		Next
		' 10 against "6" is a Success only when compared as numbers.
		Assert.Superset(New HashSet(Of Integer) From {1, 5, 10}, seen)
	End Sub

	<Fact>
	Public Sub DifficultyThatIsNotANumberRollsNothingAndSaysSo()
		Form.Check.Checked = True
		Form.Opt10.PerformClick()
		Form.ComboD.Text = ""
		' The message box is modal, so a timer on this thread closes it.
		Dim message As System.Windows.Forms.Form = Nothing
		Dim open = System.Windows.Forms.Application.OpenForms
		Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
		AddHandler timer.Tick, Sub()
			                       timer.Stop()
			                       message = open(open.Count - 1)
			                       message.Close()
		                       End Sub
		timer.Start()
		Form.CmdRoll.PerformClick()
		timer.Dispose()
		Assert.NotSame(Form, message)
		AssertEveryDieBlank()
	End Sub

	<Fact>
	Public Sub RollGivesEveryFaceTheSameOdds()
		' 30000 dice give each face about 3000; a 1 or a 10 half as likely would come near 1667.
		' Randomize reseeds from the timer before each die, so dice rolled within one tick hang
		' together, and over a few hundred rolls a count could stray by a quarter.
		Dim counts(10) As Integer
		For roll = 1 To 3000
			RollAndCheck(10, Sub(n, value) counts(value) += 1)
		Next
		For face = 1 To 10
			Assert.InRange(counts(face), 2400, 3600)
		Next
	End Sub

	<Fact>
	Public Sub ClearBlanksEveryDieAfterARoll()
		' Against a difficulty of 2 every die reads Success or Botch, so every status needs clearing.
		Form.Check.Checked = True
		Form.ComboD.Text = "2"
		Form.Opt10.PerformClick()
		Form.CmdRoll.PerformClick()
		Form.CmdClear.PerformClick()
		AssertEveryDieBlank()
	End Sub
End Class
