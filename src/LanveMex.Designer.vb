<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LanveMex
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
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Me.btnRun = New Infragistics.Win.Misc.UltraButton
        Me.btnQuit = New Infragistics.Win.Misc.UltraButton
        Me.KomitentigodineTableAdapter1 = New DominoConverter.dsLanveMexTableAdapters.KOMITENTIGODINETableAdapter
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ImporT_IRA_TOLTableAdapter1 = New DominoConverter.dsLanveMexTableAdapters.IMPORT_IRA_TOLTableAdapter
        Me.ImporT_URA_TOLTableAdapter1 = New DominoConverter.dsLanveMexTableAdapters.IMPORT_URA_TOLTableAdapter
        Me.DsLanveMex1 = New dsLanveMex
        Me.icDatumOd = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.icDatumDo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLanveMex1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icDatumOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.icDatumDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnRun
        '
        Me.btnRun.Location = New System.Drawing.Point(8, 72)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(128, 32)
        Me.btnRun.TabIndex = 1
        Me.btnRun.Text = "Pokreni preuzimanje"
        '
        'btnQuit
        '
        Appearance2.Image = My.Resources.Resources.Domino
        Me.btnQuit.Appearance = Appearance2
        Me.btnQuit.Location = New System.Drawing.Point(576, 8)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(96, 48)
        Me.btnQuit.TabIndex = 2
        Me.btnQuit.Text = "Povratak u Domino IS"
        '
        'KomitentigodineTableAdapter1
        '
        Me.KomitentigodineTableAdapter1.ClearBeforeFill = True
        '
        'UltraGrid1
        '
        Me.UltraGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid1.Location = New System.Drawing.Point(3, 16)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(666, 417)
        Me.UltraGrid1.TabIndex = 3
        Me.UltraGrid1.Visible = False
        '
        'ImporT_IRA_TOLTableAdapter1
        '
        Me.ImporT_IRA_TOLTableAdapter1.ClearBeforeFill = True
        '
        'ImporT_URA_TOLTableAdapter1
        '
        Me.ImporT_URA_TOLTableAdapter1.ClearBeforeFill = True
        '
        'DsLanveMex1
        '
        Me.DsLanveMex1.DataSetName = "dsLanveMex"
        Me.DsLanveMex1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'icDatumOd
        '
        Me.icDatumOd.DateButtons.Add(DateButton2)
        Me.icDatumOd.Location = New System.Drawing.Point(8, 24)
        Me.icDatumOd.Name = "icDatumOd"
        Me.icDatumOd.NonAutoSizeHeight = 0
        Me.icDatumOd.Size = New System.Drawing.Size(88, 21)
        Me.icDatumOd.TabIndex = 4
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.icDatumDo)
        Me.UltraGroupBox1.Controls.Add(Me.icDatumOd)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(200, 56)
        Me.UltraGroupBox1.TabIndex = 6
        Me.UltraGroupBox1.Text = "Poslovna godina"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'icDatumDo
        '
        Me.icDatumDo.DateButtons.Add(DateButton1)
        Me.icDatumDo.Location = New System.Drawing.Point(104, 24)
        Me.icDatumDo.Name = "icDatumDo"
        Me.icDatumDo.NonAutoSizeHeight = 21
        Me.icDatumDo.Size = New System.Drawing.Size(88, 21)
        Me.icDatumDo.TabIndex = 5
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox3)
        Me.UltraGroupBox2.Controls.Add(Me.UltraGroupBox1)
        Me.UltraGroupBox2.Controls.Add(Me.btnRun)
        Me.UltraGroupBox2.Controls.Add(Me.btnQuit)
        Me.UltraGroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(678, 567)
        Me.UltraGroupBox2.TabIndex = 7
        Me.UltraGroupBox2.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.UltraGrid1)
        Me.UltraGroupBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraGroupBox3.Location = New System.Drawing.Point(3, 128)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(672, 436)
        Me.UltraGroupBox3.TabIndex = 7
        Me.UltraGroupBox3.Text = "Partneri koji nisu povezani"
        Me.UltraGroupBox3.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'LanveMex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(678, 590)
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Name = "LanveMex"
        Me.Text = "Preuzimanje podataka iz CRM sustava"
        Me.Controls.SetChildIndex(Me.UltraGroupBox2, 0)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLanveMex1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icDatumOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.icDatumDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRun As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnQuit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents KomitentigodineTableAdapter1 As DominoConverter.dsLanveMexTableAdapters.KOMITENTIGODINETableAdapter
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ImporT_IRA_TOLTableAdapter1 As DominoConverter.dsLanveMexTableAdapters.IMPORT_IRA_TOLTableAdapter
    Friend WithEvents ImporT_URA_TOLTableAdapter1 As DominoConverter.dsLanveMexTableAdapters.IMPORT_URA_TOLTableAdapter
    Friend WithEvents DsLanveMex1 As dsLanveMex
    Friend WithEvents icDatumOd As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents icDatumDo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
End Class
