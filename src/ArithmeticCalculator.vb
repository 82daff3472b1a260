' A Windows Forms calculator that parses two text boxes as Single, applies one of four operations
' on a button click, and shows the result beside the chosen operator. Main runs a new form as the
' message loop, and the constructor together with DefInstance keeps one shared default instance.
' Each button handler writes the equals sign, computes, shows Error if the computation throws,
' then writes the operator symbol. Focusing either input clears the result.
Option Strict Off
Option Explicit On


#Region "Arithmetic Calculator - A demonstration of Class Modules"
Friend Class ArithmeticCalculator
	Inherits System.Windows.Forms.Form
	
    <System.STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New ArithmeticCalculator)
    End Sub

	Public Sub New()
		MyBase.New()
		' Only the first instance becomes the default: one built by DefInstance, or else one of
		' the type that declares the entry point; any exception from that check is swallowed.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As ArithmeticCalculator
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As ArithmeticCalculator
		Get
			' A missing or disposed default is rebuilt, and the flag makes the constructor
			' register the new form before it returns.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New ArithmeticCalculator
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As ArithmeticCalculator)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
		lblEqual.Text = "="
		' CSng throws on empty, non-numeric or out-of-range input, and Error is shown. Single keeps about
		' seven significant digits, so 16777216 + 1 shows 1.677722E+07.
		Try
			lblRes.Text = CStr(CSng(txtIn1.Text) + CSng(txtIn2.Text))
		Catch
			lblRes.Text = "Error"
		End Try
		lblOperator.Text = "+"
	End Sub
	
	Private Sub cmdDiv_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDiv.Click
		lblEqual.Text = "="
		' Single division by zero gives infinity or NaN instead of an exception, so Error is not
		' shown for it.
		Try
			lblRes.Text = CStr(CSng(txtIn1.Text) / CSng(txtIn2.Text))
		Catch
			lblRes.Text = "Error"
		End Try
		lblOperator.Text = "/"
	End Sub
	
	Private Sub cmdMult_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMult.Click
		lblEqual.Text = "="
		Try
			lblRes.Text = CStr(CSng(txtIn1.Text) * CSng(txtIn2.Text))
		Catch
			lblRes.Text = "Error"
		End Try
		lblOperator.Text = "x"
	End Sub
	
	Private Sub cmdSub_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSub.Click
		lblEqual.Text = "="
		Try
			lblRes.Text = CStr(CSng(txtIn1.Text) - CSng(txtIn2.Text))
		Catch
			lblRes.Text = "Error"
		End Try
		lblOperator.Text = "-"
	End Sub
	
	Private Sub txtIn2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIn2.Enter
		lblRes.Text = ""
	End Sub
	
	Private Sub txtIn1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIn1.Enter
		lblRes.Text = ""
	End Sub
End Class
#End Region
