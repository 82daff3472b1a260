' Drives the form as Sub Main builds it: shown, with text in the boxes and the buttons clicked.
Public Class ArithmeticCalculatorTests
	''' <summary>
	''' Shows the form before filling the boxes, so the tests act on a live window; each caller
	''' disposes of the returned form through Using.
	''' </summary>
	Private Shared Function Shown(ByVal first As String, ByVal second As String) As ArithmeticCalculator
		Dim form As New ArithmeticCalculator
		form.Show()
		form.txtIn1.Text = first
		form.txtIn2.Text = second
		Return form
	End Function

	<Fact> Public Sub StartRunsTheCalculatorWindow()
		Dim title As String = Nothing
		' Application.Idle fires once the message loop started by Main is waiting; the handler
		' saves the title and closes the first open form, which lets Main return.
		Dim closeFirstForm As EventHandler = Sub(sender, e)
			                                     title = Application.OpenForms(0).Text
			                                     Application.OpenForms(0).Close()
		                                     End Sub
		AddHandler Application.Idle, closeFirstForm
		Try
			ArithmeticCalculator.Main()
		Finally
			' Removed in Finally so the handler cannot close forms shown by later tests, even if
			' Main throws.
			RemoveHandler Application.Idle, closeFirstForm
		End Try
		Assert.Equal("Arithmetic calculator", title)
	End Sub

	<Fact> Public Sub AddShowsTheSum()
		Using form = Shown("12.5", "4")
			form.cmdAdd.PerformClick()
			Assert.Equal("16.5", form.lblRes.Text)
			Assert.Equal("+", form.lblOperator.Text)
			Assert.Equal("=", form.lblEqual.Text)
		End Using
	End Sub

	<Fact> Public Sub SubtractShowsTheDifference()
		Using form = Shown("-3", "0.5")
			form.cmdSub.PerformClick()
			Assert.Equal("-3.5", form.lblRes.Text)
			Assert.Equal("-", form.lblOperator.Text)
		End Using
	End Sub

	<Fact> Public Sub MultiplyShowsTheProduct()
		Using form = Shown("12.5", "4")
			form.cmdMult.PerformClick()
			Assert.Equal("50", form.lblRes.Text)
			Assert.Equal("x", form.lblOperator.Text)
		End Using
	End Sub

	<Fact> Public Sub DivideShowsTheQuotientAndInfinityForZero()
		Using form = Shown("12.5", "4")
			form.cmdDiv.PerformClick()
			Assert.Equal("3.125", form.lblRes.Text)
			Assert.Equal("/", form.lblOperator.Text)
			' Dividing by a zero second box gives "Infinity" rather than "Error".
			form.txtIn2.Text = "0"
			form.cmdDiv.PerformClick()
			Assert.Equal("Infinity", form.lblRes.Text)
		End Using
	End Sub

	<Fact> Public Sub EnteringANumberBoxClearsOnlyTheResult()
		Using form = Shown("12.5", "4")
			form.cmdAdd.PerformClick()
			' Setting ActiveControl moves focus into the box, which runs its enter handling; only
			' the result label is cleared, while the operator and equals signs stay.
			form.ActiveControl = form.txtIn2
			Assert.Equal("", form.lblRes.Text)
			Assert.Equal("+", form.lblOperator.Text)
			Assert.Equal("=", form.lblEqual.Text)
			form.cmdAdd.PerformClick()
			form.ActiveControl = form.txtIn1
			Assert.Equal("", form.lblRes.Text)
		End Using
	End Sub

	<Fact> Public Sub StartUpFormIsTheDefaultInstanceUntilDisposed()
		' Cleared first so the form built next becomes the default instance; once it is disposed,
		' reading DefInstance gives a new, undisposed form.
		ArithmeticCalculator.DefInstance = Nothing
		Dim form As New ArithmeticCalculator
		Assert.Same(form, ArithmeticCalculator.DefInstance)
		form.Dispose()
		Dim replacement = ArithmeticCalculator.DefInstance
		Assert.NotSame(form, replacement)
		Assert.False(replacement.IsDisposed)
		replacement.Dispose()
	End Sub

	<Fact> Public Sub EmptyNonNumericOrOutOfRangeBoxShowsError()
		Using form = Shown("", "4")
			For Each boxText In New String() {"", "abc", "1e39"}
				form.txtIn1.Text = boxText
				For Each button In New Button() {form.cmdAdd, form.cmdSub, form.cmdMult, form.cmdDiv}
					' Blanking the label before each click makes every button write "Error" itself
					' instead of passing on the previous button's text.
					form.lblRes.Text = ""
					button.PerformClick()
					Assert.Equal("Error", form.lblRes.Text)
				Next
			Next
		End Using
	End Sub
End Class
