<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.txtRegex = New System.Windows.Forms.TextBox()
        Me.txtChar = New System.Windows.Forms.TextBox()
        Me.rbChar = New System.Windows.Forms.RadioButton()
        Me.rbRegex = New System.Windows.Forms.RadioButton()
        Me.rbWidth = New System.Windows.Forms.RadioButton()
        Me.numWidth = New System.Windows.Forms.NumericUpDown()
        Me.numChunks = New System.Windows.Forms.NumericUpDown()
        Me.rbChunks = New System.Windows.Forms.RadioButton()
        Me.txtJoin = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPrefix = New System.Windows.Forms.TextBox()
        Me.txtSuffix = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnSplit = New System.Windows.Forms.Button()
        CType(Me.numWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChunks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtOutput
        '
        Me.txtOutput.Font = New System.Drawing.Font("Consolas", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput.Location = New System.Drawing.Point(468, 14)
        Me.txtOutput.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtOutput.Size = New System.Drawing.Size(450, 525)
        Me.txtOutput.TabIndex = 13
        '
        'txtInput
        '
        Me.txtInput.Font = New System.Drawing.Font("Consolas", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.Location = New System.Drawing.Point(12, 14)
        Me.txtInput.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtInput.Multiline = True
        Me.txtInput.Name = "txtInput"
        Me.txtInput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInput.Size = New System.Drawing.Size(450, 525)
        Me.txtInput.TabIndex = 12
        '
        'txtRegex
        '
        Me.txtRegex.Location = New System.Drawing.Point(187, 579)
        Me.txtRegex.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRegex.Name = "txtRegex"
        Me.txtRegex.Size = New System.Drawing.Size(252, 27)
        Me.txtRegex.TabIndex = 21
        '
        'txtChar
        '
        Me.txtChar.Location = New System.Drawing.Point(187, 546)
        Me.txtChar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtChar.Name = "txtChar"
        Me.txtChar.Size = New System.Drawing.Size(252, 27)
        Me.txtChar.TabIndex = 19
        '
        'rbChar
        '
        Me.rbChar.AutoSize = True
        Me.rbChar.Location = New System.Drawing.Point(12, 547)
        Me.rbChar.Name = "rbChar"
        Me.rbChar.Size = New System.Drawing.Size(192, 24)
        Me.rbChar.TabIndex = 24
        Me.rbChar.TabStop = True
        Me.rbChar.Text = "Split by Character"
        Me.rbChar.UseVisualStyleBackColor = True
        '
        'rbRegex
        '
        Me.rbRegex.AutoSize = True
        Me.rbRegex.Location = New System.Drawing.Point(12, 580)
        Me.rbRegex.Name = "rbRegex"
        Me.rbRegex.Size = New System.Drawing.Size(156, 24)
        Me.rbRegex.TabIndex = 25
        Me.rbRegex.TabStop = True
        Me.rbRegex.Text = "Split by Regex"
        Me.rbRegex.UseVisualStyleBackColor = True
        '
        'rbWidth
        '
        Me.rbWidth.AutoSize = True
        Me.rbWidth.Location = New System.Drawing.Point(12, 613)
        Me.rbWidth.Name = "rbWidth"
        Me.rbWidth.Size = New System.Drawing.Size(156, 24)
        Me.rbWidth.TabIndex = 26
        Me.rbWidth.TabStop = True
        Me.rbWidth.Text = "Split by Width"
        Me.rbWidth.UseVisualStyleBackColor = True
        '
        'numWidth
        '
        Me.numWidth.Location = New System.Drawing.Point(187, 609)
        Me.numWidth.Name = "numWidth"
        Me.numWidth.Size = New System.Drawing.Size(120, 27)
        Me.numWidth.TabIndex = 27
        '
        'numChunks
        '
        Me.numChunks.Location = New System.Drawing.Point(187, 640)
        Me.numChunks.Name = "numChunks"
        Me.numChunks.Size = New System.Drawing.Size(120, 27)
        Me.numChunks.TabIndex = 29
        '
        'rbChunks
        '
        Me.rbChunks.AutoSize = True
        Me.rbChunks.Location = New System.Drawing.Point(12, 643)
        Me.rbChunks.Name = "rbChunks"
        Me.rbChunks.Size = New System.Drawing.Size(183, 24)
        Me.rbChunks.TabIndex = 28
        Me.rbChunks.TabStop = True
        Me.rbChunks.Text = "Split into Chunks"
        Me.rbChunks.UseVisualStyleBackColor = True
        '
        'txtJoin
        '
        Me.txtJoin.Location = New System.Drawing.Point(609, 544)
        Me.txtJoin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJoin.Name = "txtJoin"
        Me.txtJoin.Size = New System.Drawing.Size(286, 27)
        Me.txtJoin.TabIndex = 30
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(478, 549)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 20)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Join Character:"
        '
        'txtPrefix
        '
        Me.txtPrefix.Location = New System.Drawing.Point(609, 580)
        Me.txtPrefix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(286, 27)
        Me.txtPrefix.TabIndex = 32
        '
        'txtSuffix
        '
        Me.txtSuffix.Location = New System.Drawing.Point(609, 613)
        Me.txtSuffix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSuffix.Name = "txtSuffix"
        Me.txtSuffix.Size = New System.Drawing.Size(286, 27)
        Me.txtSuffix.TabIndex = 33
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(540, 583)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 20)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Prefix:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(540, 616)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 20)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Suffix:"
        '
        'btnSplit
        '
        Me.btnSplit.AutoSize = True
        Me.btnSplit.Location = New System.Drawing.Point(820, 647)
        Me.btnSplit.Name = "btnSplit"
        Me.btnSplit.Size = New System.Drawing.Size(75, 30)
        Me.btnSplit.TabIndex = 36
        Me.btnSplit.Text = "Split"
        Me.btnSplit.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 704)
        Me.Controls.Add(Me.btnSplit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSuffix)
        Me.Controls.Add(Me.txtPrefix)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtJoin)
        Me.Controls.Add(Me.numChunks)
        Me.Controls.Add(Me.rbChunks)
        Me.Controls.Add(Me.numWidth)
        Me.Controls.Add(Me.rbWidth)
        Me.Controls.Add(Me.rbRegex)
        Me.Controls.Add(Me.rbChar)
        Me.Controls.Add(Me.txtRegex)
        Me.Controls.Add(Me.txtChar)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.txtInput)
        Me.Font = New System.Drawing.Font("Consolas", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Text Splitter"
        CType(Me.numWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChunks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtOutput As TextBox
    Friend WithEvents txtInput As TextBox
    Friend WithEvents txtRegex As TextBox
    Friend WithEvents txtChar As TextBox
    Friend WithEvents rbChar As RadioButton
    Friend WithEvents rbRegex As RadioButton
    Friend WithEvents rbWidth As RadioButton
    Friend WithEvents numWidth As NumericUpDown
    Friend WithEvents numChunks As NumericUpDown
    Friend WithEvents rbChunks As RadioButton
    Friend WithEvents txtJoin As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtPrefix As TextBox
    Friend WithEvents txtSuffix As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnSplit As Button
End Class
