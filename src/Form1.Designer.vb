<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.gen_btn = New System.Windows.Forms.Button()
        Me.input_tbx = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.out_tbx = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.splt_tbx = New System.Windows.Forms.TextBox()
        Me.splt_lbl = New System.Windows.Forms.Label()
        Me.clr_btn = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.case_radio = New System.Windows.Forms.RadioButton()
        Me.struct_radio = New System.Windows.Forms.RadioButton()
        Me.enum_radio = New System.Windows.Forms.RadioButton()
        Me.if_radio = New System.Windows.Forms.RadioButton()
        Me.Start_Start_cbx = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'gen_btn
        '
        Me.gen_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gen_btn.Location = New System.Drawing.Point(593, 598)
        Me.gen_btn.Name = "gen_btn"
        Me.gen_btn.Size = New System.Drawing.Size(152, 23)
        Me.gen_btn.TabIndex = 0
        Me.gen_btn.Text = "Generate Case"
        Me.gen_btn.UseVisualStyleBackColor = True
        '
        'input_tbx
        '
        Me.input_tbx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.input_tbx.Location = New System.Drawing.Point(12, 25)
        Me.input_tbx.Name = "input_tbx"
        Me.input_tbx.Size = New System.Drawing.Size(363, 569)
        Me.input_tbx.TabIndex = 1
        Me.input_tbx.Text = ""
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(-252, -49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Input"
        '
        'out_tbx
        '
        Me.out_tbx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.out_tbx.Location = New System.Drawing.Point(381, 25)
        Me.out_tbx.Name = "out_tbx"
        Me.out_tbx.Size = New System.Drawing.Size(364, 569)
        Me.out_tbx.TabIndex = 3
        Me.out_tbx.Text = ""
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(114, -46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Output:"
        '
        'splt_tbx
        '
        Me.splt_tbx.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.splt_tbx.Location = New System.Drawing.Point(65, 600)
        Me.splt_tbx.Name = "splt_tbx"
        Me.splt_tbx.Size = New System.Drawing.Size(100, 20)
        Me.splt_tbx.TabIndex = 5
        Me.splt_tbx.Text = "="
        '
        'splt_lbl
        '
        Me.splt_lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.splt_lbl.AutoSize = True
        Me.splt_lbl.Location = New System.Drawing.Point(14, 603)
        Me.splt_lbl.Name = "splt_lbl"
        Me.splt_lbl.Size = New System.Drawing.Size(45, 13)
        Me.splt_lbl.TabIndex = 6
        Me.splt_lbl.Text = "Split By:"
        '
        'clr_btn
        '
        Me.clr_btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clr_btn.Location = New System.Drawing.Point(512, 598)
        Me.clr_btn.Name = "clr_btn"
        Me.clr_btn.Size = New System.Drawing.Size(75, 23)
        Me.clr_btn.TabIndex = 7
        Me.clr_btn.Text = "Clear"
        Me.clr_btn.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "In:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(381, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Out:"
        '
        'case_radio
        '
        Me.case_radio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.case_radio.AutoSize = True
        Me.case_radio.Checked = True
        Me.case_radio.Location = New System.Drawing.Point(187, 602)
        Me.case_radio.Name = "case_radio"
        Me.case_radio.Size = New System.Drawing.Size(49, 17)
        Me.case_radio.TabIndex = 10
        Me.case_radio.TabStop = True
        Me.case_radio.Text = "Case"
        Me.case_radio.UseVisualStyleBackColor = True
        '
        'struct_radio
        '
        Me.struct_radio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.struct_radio.AutoSize = True
        Me.struct_radio.Location = New System.Drawing.Point(242, 601)
        Me.struct_radio.Name = "struct_radio"
        Me.struct_radio.Size = New System.Drawing.Size(53, 17)
        Me.struct_radio.TabIndex = 11
        Me.struct_radio.Text = "Struct"
        Me.struct_radio.UseVisualStyleBackColor = True
        '
        'enum_radio
        '
        Me.enum_radio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.enum_radio.AutoSize = True
        Me.enum_radio.Location = New System.Drawing.Point(301, 601)
        Me.enum_radio.Name = "enum_radio"
        Me.enum_radio.Size = New System.Drawing.Size(52, 17)
        Me.enum_radio.TabIndex = 12
        Me.enum_radio.Text = "Enum"
        Me.enum_radio.UseVisualStyleBackColor = True
        '
        'if_radio
        '
        Me.if_radio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.if_radio.AutoSize = True
        Me.if_radio.Location = New System.Drawing.Point(359, 601)
        Me.if_radio.Name = "if_radio"
        Me.if_radio.Size = New System.Drawing.Size(31, 17)
        Me.if_radio.TabIndex = 13
        Me.if_radio.Text = "If"
        Me.if_radio.UseVisualStyleBackColor = True
        '
        'Start_Start_cbx
        '
        Me.Start_Start_cbx.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Start_Start_cbx.AutoSize = True
        Me.Start_Start_cbx.Location = New System.Drawing.Point(424, 603)
        Me.Start_Start_cbx.Name = "Start_Start_cbx"
        Me.Start_Start_cbx.Size = New System.Drawing.Size(82, 17)
        Me.Start_Start_cbx.TabIndex = 14
        Me.Start_Start_cbx.Text = "Start=Start?"
        Me.Start_Start_cbx.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(756, 631)
        Me.Controls.Add(Me.Start_Start_cbx)
        Me.Controls.Add(Me.if_radio)
        Me.Controls.Add(Me.enum_radio)
        Me.Controls.Add(Me.struct_radio)
        Me.Controls.Add(Me.case_radio)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.clr_btn)
        Me.Controls.Add(Me.splt_lbl)
        Me.Controls.Add(Me.splt_tbx)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.out_tbx)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.input_tbx)
        Me.Controls.Add(Me.gen_btn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(772, 202)
        Me.Name = "Form1"
        Me.Text = "VB.NET Conditioner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gen_btn As System.Windows.Forms.Button
    Friend WithEvents input_tbx As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents out_tbx As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents splt_tbx As System.Windows.Forms.TextBox
    Friend WithEvents splt_lbl As System.Windows.Forms.Label
    Friend WithEvents clr_btn As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents case_radio As System.Windows.Forms.RadioButton
    Friend WithEvents struct_radio As System.Windows.Forms.RadioButton
    Friend WithEvents enum_radio As System.Windows.Forms.RadioButton
    Friend WithEvents if_radio As System.Windows.Forms.RadioButton
    Friend WithEvents Start_Start_cbx As System.Windows.Forms.CheckBox

End Class
