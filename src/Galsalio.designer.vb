<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Galsalio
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
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("LanveMex_Place", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MT")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RADNIK_SIFRA")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RADNIK_PREZIME_IME")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BRUTO")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OSNOVNA_SATNICA")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SATI")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAKNADE_SIFRA")
        Me.btnChooseExcelFile = New Infragistics.Win.Misc.UltraButton()
        Me.btnDomino = New Infragistics.Win.Misc.UltraButton()
        Me.DsFreeTables = New DominoConverter.dsFreeTables()
        Me.LanveMex_PlaceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.DsGalsalio1 = New DominoConverter.dsGalsalio()
        Me.TANaknade_Placa = New DominoConverter.dsGalsalioTableAdapters.NAKNADE_PLACATableAdapter()
        Me.TARadnici = New DominoConverter.dsGalsalioTableAdapters.RADNICITableAdapter()
        CType(Me.DsFreeTables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LanveMex_PlaceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGalsalio1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnChooseExcelFile
        '
        Me.btnChooseExcelFile.Location = New System.Drawing.Point(8, 536)
        Me.btnChooseExcelFile.Name = "btnChooseExcelFile"
        Me.btnChooseExcelFile.Size = New System.Drawing.Size(136, 32)
        Me.btnChooseExcelFile.TabIndex = 1
        Me.btnChooseExcelFile.Text = "Izbor datoteke"
        '
        'btnDomino
        '
        Me.btnDomino.Location = New System.Drawing.Point(640, 536)
        Me.btnDomino.Name = "btnDomino"
        Me.btnDomino.Size = New System.Drawing.Size(136, 32)
        Me.btnDomino.TabIndex = 2
        Me.btnDomino.Text = "Preuzmi u Domino IS"
        '
        'DsFreeTables
        '
        Me.DsFreeTables.DataSetName = "dsFreeTables"
        Me.DsFreeTables.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LanveMex_PlaceBindingSource
        '
        Me.LanveMex_PlaceBindingSource.DataMember = "LanveMex_Place"
        Me.LanveMex_PlaceBindingSource.DataSource = Me.DsFreeTables
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.LanveMex_PlaceBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 178
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraGrid1.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(784, 520)
        Me.UltraGrid1.TabIndex = 3
        Me.UltraGrid1.Text = "UltraGrid1"
        '
        'DsGalsalio1
        '
        Me.DsGalsalio1.DataSetName = "dsGalsalio"
        Me.DsGalsalio1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TANaknade_Placa
        '
        Me.TANaknade_Placa.ClearBeforeFill = True
        '
        'TARadnici
        '
        Me.TARadnici.ClearBeforeFill = True
        '
        'Galsalio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(784, 604)
        Me.Controls.Add(Me.UltraGrid1)
        Me.Controls.Add(Me.btnDomino)
        Me.Controls.Add(Me.btnChooseExcelFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Galsalio"
        Me.Text = "Preuzimanje obračuna plaće iz Excel datoteke"
        Me.Controls.SetChildIndex(Me.btnChooseExcelFile, 0)
        Me.Controls.SetChildIndex(Me.btnDomino, 0)
        Me.Controls.SetChildIndex(Me.UltraGrid1, 0)
        CType(Me.DsFreeTables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LanveMex_PlaceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGalsalio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnChooseExcelFile As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDomino As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DsFreeTables As DominoConverter.dsFreeTables
    Friend WithEvents LanveMex_PlaceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DsGalsalio1 As DominoConverter.dsGalsalio
    Friend WithEvents TANaknade_Placa As DominoConverter.dsGalsalioTableAdapters.NAKNADE_PLACATableAdapter
    Friend WithEvents TARadnici As DominoConverter.dsGalsalioTableAdapters.RADNICITableAdapter
End Class
