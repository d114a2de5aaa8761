<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SMSRucniUpis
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
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim StateEditorButton2 As Infragistics.Win.UltraWinEditors.StateEditorButton = New Infragistics.Win.UltraWinEditors.StateEditorButton
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim StateEditorButton1 As Infragistics.Win.UltraWinEditors.StateEditorButton = New Infragistics.Win.UltraWinEditors.StateEditorButton
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.icPartner = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.icNarudzba = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.icIznosNarudzbe = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.icBodovnaMasa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblPartner_Naziv = New Infragistics.Win.Misc.UltraLabel
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnOK = New Infragistics.Win.Misc.UltraButton
        Me.DsGalbelixServer1 = New DominoConverter.dsGalbelixServer
        Me.PartneriTableAdapter1 = New DominoConverter.dsGalbelixServerTableAdapters.PARTNERITableAdapter
        CType(Me.icPartner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icNarudzba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.icIznosNarudzbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icBodovnaMasa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGalbelixServer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'icPartner
        '
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        EditorButton3.Text = "Distributer"
        EditorButton3.Width = 140
        Me.icPartner.ButtonsLeft.Add(EditorButton3)
        Me.icPartner.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.icPartner.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.icPartner.Location = New System.Drawing.Point(18, 19)
        Me.icPartner.Name = "icPartner"
        Me.icPartner.Size = New System.Drawing.Size(298, 31)
        Me.icPartner.TabIndex = 0
        '
        'icNarudzba
        '
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        EditorButton2.Text = "Narudžba"
        EditorButton2.Width = 140
        Me.icNarudzba.ButtonsLeft.Add(EditorButton2)
        Me.icNarudzba.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.icNarudzba.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.icNarudzba.Location = New System.Drawing.Point(18, 92)
        Me.icNarudzba.Name = "icNarudzba"
        Me.icNarudzba.Size = New System.Drawing.Size(298, 31)
        Me.icNarudzba.TabIndex = 2
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.icIznosNarudzbe)
        Me.UltraGroupBox1.Controls.Add(Me.icBodovnaMasa)
        Me.UltraGroupBox1.Controls.Add(Me.lblPartner_Naziv)
        Me.UltraGroupBox1.Controls.Add(Me.btnCancel)
        Me.UltraGroupBox1.Controls.Add(Me.btnOK)
        Me.UltraGroupBox1.Controls.Add(Me.icPartner)
        Me.UltraGroupBox1.Controls.Add(Me.icNarudzba)
        Me.UltraGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(407, 272)
        Me.UltraGroupBox1.TabIndex = 0
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'icIznosNarudzbe
        '
        Appearance5.FontData.SizeInPoints = 14.0!
        StateEditorButton2.Appearance = Appearance5
        StateEditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        StateEditorButton2.DisplayStyle = Infragistics.Win.UltraWinEditors.StateButtonDisplayStyle.ButtonAppearance
        StateEditorButton2.Text = "Iznos narudžbe"
        StateEditorButton2.Width = 140
        Me.icIznosNarudzbe.ButtonsLeft.Add(StateEditorButton2)
        Me.icIznosNarudzbe.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.icIznosNarudzbe.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icIznosNarudzbe.FormatString = "##,###,###,##0.00"
        Me.icIznosNarudzbe.Location = New System.Drawing.Point(18, 129)
        Me.icIznosNarudzbe.MaskInput = "nn,nnn,nnn,nnn.nn"
        Me.icIznosNarudzbe.Name = "icIznosNarudzbe"
        Me.icIznosNarudzbe.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.icIznosNarudzbe.Size = New System.Drawing.Size(298, 31)
        Me.icIznosNarudzbe.TabIndex = 3
        '
        'icBodovnaMasa
        '
        Appearance1.FontData.SizeInPoints = 14.0!
        StateEditorButton1.Appearance = Appearance1
        StateEditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        StateEditorButton1.DisplayStyle = Infragistics.Win.UltraWinEditors.StateButtonDisplayStyle.ButtonAppearance
        StateEditorButton1.Text = "Bodovna masa"
        StateEditorButton1.Width = 140
        Me.icBodovnaMasa.ButtonsLeft.Add(StateEditorButton1)
        Me.icBodovnaMasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.icBodovnaMasa.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.icBodovnaMasa.FormatString = "##,###,###,##0.00"
        Me.icBodovnaMasa.Location = New System.Drawing.Point(18, 166)
        Me.icBodovnaMasa.MaskInput = "nn,nnn,nnn,nnn.nn"
        Me.icBodovnaMasa.Name = "icBodovnaMasa"
        Me.icBodovnaMasa.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.icBodovnaMasa.Size = New System.Drawing.Size(298, 31)
        Me.icBodovnaMasa.TabIndex = 4
        '
        'lblPartner_Naziv
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.lblPartner_Naziv.Appearance = Appearance2
        Me.lblPartner_Naziv.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner_Naziv.Location = New System.Drawing.Point(18, 56)
        Me.lblPartner_Naziv.Name = "lblPartner_Naziv"
        Me.lblPartner_Naziv.Size = New System.Drawing.Size(377, 30)
        Me.lblPartner_Naziv.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(222, 216)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 42)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Prekid"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(122, 216)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(94, 42)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "U redu"
        '
        'DsGalbelixServer1
        '
        Me.DsGalbelixServer1.DataSetName = "dsGalbelixServer"
        Me.DsGalbelixServer1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PartneriTableAdapter1
        '
        Me.PartneriTableAdapter1.ClearBeforeFill = True
        '
        'SMSRucniUpis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(407, 272)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Name = "SMSRucniUpis"
        Me.Text = "Ručni upis podataka"
        CType(Me.icPartner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icNarudzba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.icIznosNarudzbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icBodovnaMasa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGalbelixServer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents icPartner As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents icNarudzba As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblPartner_Naziv As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DsGalbelixServer1 As DominoConverter.dsGalbelixServer
    Friend WithEvents icIznosNarudzbe As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents icBodovnaMasa As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents PartneriTableAdapter1 As DominoConverter.dsGalbelixServerTableAdapters.PARTNERITableAdapter
End Class
