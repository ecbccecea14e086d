<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditMacroExt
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboMacroType = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboKey0 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboKey1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboKey2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboKey3 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboKey4 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboKey5 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboKey6 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboKey7 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboKey8 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboKey9 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboKey10 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cboKey11 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboKey12 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboKey13 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboKey14 = New System.Windows.Forms.ComboBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Type"
        '
        'cboMacroType
        '
        Me.cboMacroType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMacroType.FormattingEnabled = True
        Me.cboMacroType.Items.AddRange(New Object() {"Make All Break All", "Sequential at Press"})
        Me.cboMacroType.Location = New System.Drawing.Point(12, 54)
        Me.cboMacroType.Name = "cboMacroType"
        Me.cboMacroType.Size = New System.Drawing.Size(180, 28)
        Me.cboMacroType.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(200, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Key 0"
        '
        'cboKey0
        '
        Me.cboKey0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey0.Location = New System.Drawing.Point(200, 54)
        Me.cboKey0.Name = "cboKey0"
        Me.cboKey0.Size = New System.Drawing.Size(156, 28)
        Me.cboKey0.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(364, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Key 1"
        '
        'cboKey1
        '
        Me.cboKey1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey1.Location = New System.Drawing.Point(364, 54)
        Me.cboKey1.Name = "cboKey1"
        Me.cboKey1.Size = New System.Drawing.Size(156, 28)
        Me.cboKey1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(528, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Key 2"
        '
        'cboKey2
        '
        Me.cboKey2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey2.Location = New System.Drawing.Point(528, 54)
        Me.cboKey2.Name = "cboKey2"
        Me.cboKey2.Size = New System.Drawing.Size(156, 28)
        Me.cboKey2.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(692, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Key 3"
        '
        'cboKey3
        '
        Me.cboKey3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey3.Location = New System.Drawing.Point(692, 54)
        Me.cboKey3.Name = "cboKey3"
        Me.cboKey3.Size = New System.Drawing.Size(156, 28)
        Me.cboKey3.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(856, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Key 4"
        '
        'cboKey4
        '
        Me.cboKey4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey4.Location = New System.Drawing.Point(856, 54)
        Me.cboKey4.Name = "cboKey4"
        Me.cboKey4.Size = New System.Drawing.Size(156, 28)
        Me.cboKey4.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(200, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Key 5"
        '
        'cboKey5
        '
        Me.cboKey5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey5.Location = New System.Drawing.Point(200, 144)
        Me.cboKey5.Name = "cboKey5"
        Me.cboKey5.Size = New System.Drawing.Size(156, 28)
        Me.cboKey5.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(364, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Key 6"
        '
        'cboKey6
        '
        Me.cboKey6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey6.Location = New System.Drawing.Point(364, 144)
        Me.cboKey6.Name = "cboKey6"
        Me.cboKey6.Size = New System.Drawing.Size(156, 28)
        Me.cboKey6.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(528, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Key 7"
        '
        'cboKey7
        '
        Me.cboKey7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey7.Location = New System.Drawing.Point(528, 144)
        Me.cboKey7.Name = "cboKey7"
        Me.cboKey7.Size = New System.Drawing.Size(156, 28)
        Me.cboKey7.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(692, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 20)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Key 8"
        '
        'cboKey8
        '
        Me.cboKey8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey8.Location = New System.Drawing.Point(692, 144)
        Me.cboKey8.Name = "cboKey8"
        Me.cboKey8.Size = New System.Drawing.Size(156, 28)
        Me.cboKey8.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(856, 105)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 20)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Key 9"
        '
        'cboKey9
        '
        Me.cboKey9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey9.Location = New System.Drawing.Point(856, 144)
        Me.cboKey9.Name = "cboKey9"
        Me.cboKey9.Size = New System.Drawing.Size(156, 28)
        Me.cboKey9.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1020, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 20)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Key 10"
        '
        'cboKey10
        '
        Me.cboKey10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey10.Location = New System.Drawing.Point(1020, 144)
        Me.cboKey10.Name = "cboKey10"
        Me.cboKey10.Size = New System.Drawing.Size(156, 28)
        Me.cboKey10.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(200, 195)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 20)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Key 11"
        '
        'cboKey11
        '
        Me.cboKey11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey11.Location = New System.Drawing.Point(200, 234)
        Me.cboKey11.Name = "cboKey11"
        Me.cboKey11.Size = New System.Drawing.Size(156, 28)
        Me.cboKey11.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(364, 195)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 20)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Key 12"
        '
        'cboKey12
        '
        Me.cboKey12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey12.Location = New System.Drawing.Point(364, 234)
        Me.cboKey12.Name = "cboKey12"
        Me.cboKey12.Size = New System.Drawing.Size(156, 28)
        Me.cboKey12.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(528, 195)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 20)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Key 13"
        '
        'cboKey13
        '
        Me.cboKey13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey13.Location = New System.Drawing.Point(528, 234)
        Me.cboKey13.Name = "cboKey13"
        Me.cboKey13.Size = New System.Drawing.Size(156, 28)
        Me.cboKey13.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(692, 195)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 20)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Key 14"
        '
        'cboKey14
        '
        Me.cboKey14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey14.Location = New System.Drawing.Point(692, 234)
        Me.cboKey14.Name = "cboKey14"
        Me.cboKey14.Size = New System.Drawing.Size(156, 28)
        Me.cboKey14.TabIndex = 31
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(1194, 54)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(112, 35)
        Me.btnOK.TabIndex = 32
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(1194, 108)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 35)
        Me.btnCancel.TabIndex = 33
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FrmEditMacroExt
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(1318, 290)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cboKey14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cboKey13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cboKey12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.cboKey11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cboKey10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cboKey9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cboKey8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cboKey7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cboKey6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cboKey5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cboKey4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboKey3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboKey2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboKey1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboKey0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboMacroType)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FrmEditMacroExt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit an Ext Macro Key"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboMacroType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboKey0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboKey1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboKey2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboKey3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboKey4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboKey5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboKey6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboKey7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboKey8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboKey9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboKey10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboKey11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboKey12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboKey13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboKey14 As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
