<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VelveLor
    Inherits DominoConverter.BaseImporterForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Me.btnRun = New Infragistics.Win.Misc.UltraButton()
        Me.btnQuit = New Infragistics.Win.Misc.UltraButton()
        Me.KomitentigodineTableAdapter1 = New DominoConverter.dsVelveLorTableAdapters.KOMITENTIGODINETableAdapter()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.IMPORT_IRA_VELVELORTableAdapter1 = New DominoConverter.dsVelveLorTableAdapters.IMPORT_IRA_VELVELORTableAdapter()
        Me.DsVelveLor1 = New DominoConverter.dsVelveLor()
        Me.icGodina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVelveLor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icGodina, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnRun
        '
        Me.btnRun.Location = New System.Drawing.Point(16, 40)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(144, 23)
        Me.btnRun.TabIndex = 1
        Me.btnRun.Text = "Pokreni preuzimanje"
        '
        'btnQuit
        '
        Me.btnQuit.Location = New System.Drawing.Point(168, 40)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(144, 23)
        Me.btnQuit.TabIndex = 2
        Me.btnQuit.Text = "Povratak u Domino IS"
        '
        'KomitentigodineTableAdapter1
        '
        Me.KomitentigodineTableAdapter1.ClearBeforeFill = True
        '
        'UltraGrid1
        '
        Me.UltraGrid1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraGrid1.Location = New System.Drawing.Point(0, 87)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(678, 480)
        Me.UltraGrid1.TabIndex = 3
        Me.UltraGrid1.Text = "Partneri koji nisu povezani"
        Me.UltraGrid1.Visible = False
        '
        'IMPORT_IRA_VELVELORTableAdapter1
        '
        Me.IMPORT_IRA_VELVELORTableAdapter1.ClearBeforeFill = True
        '
        'DsVelveLor1
        '
        Me.DsVelveLor1.DataSetName = "dsVelveLor"
        Me.DsVelveLor1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'icGodina
        '
        EditorButton1.ButtonStyle = CType(23, Infragistics.Win.UIElementButtonStyle)
        EditorButton1.Text = "Poslovna godina"
        Me.icGodina.ButtonsLeft.Add(EditorButton1)
        Me.icGodina.FormatString = "####"
        Me.icGodina.Location = New System.Drawing.Point(16, 8)
        Me.icGodina.MaskInput = "nnnn"
        Me.icGodina.MaxValue = 3000
        Me.icGodina.MinValue = 2009
        Me.icGodina.Name = "icGodina"
        Me.icGodina.Size = New System.Drawing.Size(144, 21)
        Me.icGodina.TabIndex = 5
        '
        'VelveLor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(678, 590)
        Me.Controls.Add(Me.icGodina)
        Me.Controls.Add(Me.UltraGrid1)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.btnRun)
        Me.Name = "VelveLor"
        Me.Text = "Preuzimanje podataka iz CRM sustava"
        Me.Controls.SetChildIndex(Me.btnRun, 0)
        Me.Controls.SetChildIndex(Me.btnQuit, 0)
        Me.Controls.SetChildIndex(Me.UltraGrid1, 0)
        Me.Controls.SetChildIndex(Me.icGodina, 0)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVelveLor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icGodina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnRun As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnQuit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents KomitentigodineTableAdapter1 As DominoConverter.dsVelveLorTableAdapters.KOMITENTIGODINETableAdapter
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents IMPORT_IRA_VELVELORTableAdapter1 As DominoConverter.dsVelveLorTableAdapters.IMPORT_IRA_VELVELORTableAdapter
    Friend WithEvents DsVelveLor1 As DominoConverter.dsVelveLor
    Friend WithEvents icGodina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
End Class
