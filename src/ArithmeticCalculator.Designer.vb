Partial Class ArithmeticCalculator
	Inherits System.Windows.Forms.Form

	
	Friend WithEvents lblRes As System.Windows.Forms.Label
	Public WithEvents lblOperator As System.Windows.Forms.Label
	Public WithEvents cmdDiv As System.Windows.Forms.Button
	Public WithEvents cmdMult As System.Windows.Forms.Button
	Public WithEvents lblEqual As System.Windows.Forms.Label
	Public WithEvents cmdSub As System.Windows.Forms.Button
	Public WithEvents cmdAdd As System.Windows.Forms.Button
	Public WithEvents txtIn2 As System.Windows.Forms.TextBox
	Public WithEvents txtIn1 As System.Windows.Forms.TextBox
	Public ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdDiv = New System.Windows.Forms.Button
        Me.cmdMult = New System.Windows.Forms.Button
        Me.cmdSub = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.txtIn2 = New System.Windows.Forms.TextBox
        Me.txtIn1 = New System.Windows.Forms.TextBox
        Me.lblEqual = New System.Windows.Forms.Label
        Me.lblOperator = New System.Windows.Forms.Label
        Me.lblRes = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdDiv
        '
        Me.cmdDiv.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDiv.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDiv.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDiv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDiv.Location = New System.Drawing.Point(354, 128)
        Me.cmdDiv.Name = "cmdDiv"
        Me.cmdDiv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDiv.Size = New System.Drawing.Size(94, 25)
        Me.cmdDiv.TabIndex = 8
        Me.cmdDiv.Text = "Divide"
        '
        'cmdMult
        '
        Me.cmdMult.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMult.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMult.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMult.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMult.Location = New System.Drawing.Point(244, 128)
        Me.cmdMult.Name = "cmdMult"
        Me.cmdMult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMult.Size = New System.Drawing.Size(94, 25)
        Me.cmdMult.TabIndex = 7
        Me.cmdMult.Text = "Multiply"
        '
        'cmdSub
        '
        Me.cmdSub.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSub.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSub.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSub.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSub.Location = New System.Drawing.Point(134, 128)
        Me.cmdSub.Name = "cmdSub"
        Me.cmdSub.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSub.Size = New System.Drawing.Size(94, 25)
        Me.cmdSub.TabIndex = 6
        Me.cmdSub.Text = "Subtract"
        '
        'cmdAdd
        '
        Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAdd.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAdd.Location = New System.Drawing.Point(24, 128)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAdd.Size = New System.Drawing.Size(94, 25)
        Me.cmdAdd.TabIndex = 5
        Me.cmdAdd.Text = "Add"
        '
        'txtIn2
        '
        Me.txtIn2.AcceptsReturn = True
        Me.txtIn2.AutoSize = False
        Me.txtIn2.BackColor = System.Drawing.SystemColors.Window
        Me.txtIn2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIn2.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIn2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIn2.Location = New System.Drawing.Point(176, 24)
        Me.txtIn2.MaxLength = 0
        Me.txtIn2.Name = "txtIn2"
        Me.txtIn2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIn2.Size = New System.Drawing.Size(94, 32)
        Me.txtIn2.TabIndex = 1
        Me.txtIn2.Text = ""
        Me.txtIn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIn1
        '
        Me.txtIn1.AcceptsReturn = True
        Me.txtIn1.AutoSize = False
        Me.txtIn1.BackColor = System.Drawing.SystemColors.Window
        Me.txtIn1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIn1.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIn1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIn1.Location = New System.Drawing.Point(24, 24)
        Me.txtIn1.MaxLength = 0
        Me.txtIn1.Name = "txtIn1"
        Me.txtIn1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIn1.Size = New System.Drawing.Size(94, 32)
        Me.txtIn1.TabIndex = 0
        Me.txtIn1.Text = ""
        Me.txtIn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEqual
        '
        Me.lblEqual.BackColor = System.Drawing.SystemColors.Control
        Me.lblEqual.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEqual.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEqual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEqual.Location = New System.Drawing.Point(296, 32)
        Me.lblEqual.Name = "lblEqual"
        Me.lblEqual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEqual.Size = New System.Drawing.Size(22, 25)
        Me.lblEqual.TabIndex = 4
        '
        'lblOperator
        '
        Me.lblOperator.BackColor = System.Drawing.SystemColors.Control
        Me.lblOperator.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOperator.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOperator.Location = New System.Drawing.Point(144, 32)
        Me.lblOperator.Name = "lblOperator"
        Me.lblOperator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOperator.Size = New System.Drawing.Size(22, 25)
        Me.lblOperator.TabIndex = 3
        '
        'lblRes
        '
        Me.lblRes.BackColor = System.Drawing.Color.White
        Me.lblRes.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRes.Location = New System.Drawing.Point(336, 24)
        Me.lblRes.Name = "lblRes"
        Me.lblRes.Size = New System.Drawing.Size(112, 32)
        Me.lblRes.TabIndex = 9
        Me.lblRes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ArithmeticCalculator
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(472, 176)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblRes, Me.cmdDiv, Me.cmdMult, Me.cmdSub, Me.cmdAdd, Me.txtIn2, Me.txtIn1, Me.lblEqual, Me.lblOperator})
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 24)
        Me.Name = "ArithmeticCalculator"
        Me.Text = "Arithmetic calculator"
        Me.ResumeLayout(False)

    End Sub

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
End Class
