<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TELNEREX_SMS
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
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TELNEREX_SMS))
        Me.txtMobileNumber = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtSMS = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        CType(Me.txtMobileNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMobileNumber
        '
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Twintab
        EditorButton1.Text = "Broj mobitela"
        Me.txtMobileNumber.ButtonsLeft.Add(EditorButton1)
        Appearance1.Image = My.Resources.Resources.sms
        EditorButton2.Appearance = Appearance1
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPButton
        EditorButton2.Text = "Šalji"
        EditorButton2.Width = 80
        Me.txtMobileNumber.ButtonsRight.Add(EditorButton2)
        Me.txtMobileNumber.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtMobileNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMobileNumber.Location = New System.Drawing.Point(0, 0)
        Me.txtMobileNumber.Name = "txtMobileNumber"
        Me.txtMobileNumber.Size = New System.Drawing.Size(495, 31)
        Me.txtMobileNumber.TabIndex = 0
        '
        'txtSMS
        '
        Me.txtSMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSMS.Location = New System.Drawing.Point(3, 3)
        Me.txtSMS.Multiline = True
        Me.txtSMS.Name = "txtSMS"
        Me.txtSMS.ReadOnly = True
        Me.txtSMS.Size = New System.Drawing.Size(489, 285)
        Me.txtSMS.TabIndex = 1
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.txtSMS)
        Me.UltraGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox1.HeaderPosition = Infragistics.Win.Misc.GroupBoxHeaderPosition.BottomCenter
        Me.UltraGroupBox1.Location = New System.Drawing.Point(0, 31)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(495, 304)
        Me.UltraGroupBox1.TabIndex = 2
        Me.UltraGroupBox1.Text = "Sadržaj SMS poruke"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'TELNEREX_SMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 335)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.txtMobileNumber)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TELNEREX_SMS"
        Me.Text = "Slanje SMS poruke"
        CType(Me.txtMobileNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMobileNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtSMS As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
End Class
