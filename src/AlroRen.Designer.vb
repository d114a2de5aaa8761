<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlroRen
    Inherits DominoConverter.BaseImporterForm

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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gridZaglavlja = New DominoConverter.GenericGrid()
        Me.txtPodaci = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.KomitentigodineTableAdapter1 = New DominoConverter.dsAlroRenTableAdapters.KOMITENTIGODINETableAdapter()
        Me.DsAlroRen1 = New DominoConverter.dsAlroRen()
        Me.VpizlazI_ZAGTableAdapter1 = New DominoConverter.dsAlroRenTableAdapters.VPIZLAZI_ZAGTableAdapter()
        Me.VpizlazI_STATableAdapter1 = New DominoConverter.dsAlroRenTableAdapters.VPIZLAZI_STATableAdapter()
        Me.VpizlazI_STA_POREZITableAdapter1 = New DominoConverter.dsAlroRenTableAdapters.VPIZLAZI_STA_POREZITableAdapter()
        Me.VpizlazI_STA_TOTALTableAdapter1 = New DominoConverter.dsAlroRenTableAdapters.VPIZLAZI_STA_TOTALTableAdapter()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAlroRen1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridZaglavlja
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridZaglavlja.DisplayLayout.Appearance = Appearance1
        Me.gridZaglavlja.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.GroupByBox.Appearance = Appearance12
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance14.BackColor2 = System.Drawing.SystemColors.Control
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
        Me.gridZaglavlja.DisplayLayout.MaxColScrollRegions = 1
        Me.gridZaglavlja.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveCellAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.SystemColors.Highlight
        Appearance3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.CardAreaAppearance = Appearance4
        Appearance5.BorderColor = System.Drawing.Color.Silver
        Appearance5.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridZaglavlja.DisplayLayout.Override.CellAppearance = Appearance5
        Me.gridZaglavlja.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridZaglavlja.DisplayLayout.Override.CellPadding = 0
        Appearance17.BackColor = System.Drawing.SystemColors.Control
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.GroupByRowAppearance = Appearance17
        Appearance18.TextHAlignAsString = "Left"
        Me.gridZaglavlja.DisplayLayout.Override.HeaderAppearance = Appearance18
        Me.gridZaglavlja.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridZaglavlja.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Me.gridZaglavlja.DisplayLayout.Override.RowAppearance = Appearance15
        Me.gridZaglavlja.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridZaglavlja.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.gridZaglavlja.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridZaglavlja.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridZaglavlja.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridZaglavlja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridZaglavlja.Location = New System.Drawing.Point(0, 0)
        Me.gridZaglavlja.Name = "gridZaglavlja"
        Me.gridZaglavlja.Size = New System.Drawing.Size(688, 391)
        Me.gridZaglavlja.TabIndex = 3
        Me.gridZaglavlja.Text = "Popis narudžbi"
        '
        'txtPodaci
        '
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        EditorButton1.Text = "Lokacija za isporuku"
        Me.txtPodaci.ButtonsLeft.Add(EditorButton1)
        Appearance19.FontData.SizeInPoints = 10.0!
        Appearance19.Image = My.Resources.Resources.Download_From_Harddisk
        EditorButton2.Appearance = Appearance19
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        EditorButton2.Text = "Isporuči"
        EditorButton2.Width = 80
        Appearance20.FontData.SizeInPoints = 10.0!
        Appearance20.Image = My.Resources.Resources.Domino
        EditorButton3.Appearance = Appearance20
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        EditorButton3.Text = "Domino"
        EditorButton3.Width = 80
        Me.txtPodaci.ButtonsRight.Add(EditorButton2)
        Me.txtPodaci.ButtonsRight.Add(EditorButton3)
        Me.txtPodaci.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPodaci.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPodaci.Location = New System.Drawing.Point(0, 0)
        Me.txtPodaci.Name = "txtPodaci"
        Me.txtPodaci.ReadOnly = True
        Me.txtPodaci.Size = New System.Drawing.Size(688, 26)
        Me.txtPodaci.TabIndex = 4
        Me.txtPodaci.Text = "Lokacija nije odabrana"
        '
        'KomitentigodineTableAdapter1
        '
        Me.KomitentigodineTableAdapter1.ClearBeforeFill = True
        '
        'DsAlroRen1
        '
        Me.DsAlroRen1.DataSetName = "dsAlroRen"
        Me.DsAlroRen1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VpizlazI_ZAGTableAdapter1
        '
        Me.VpizlazI_ZAGTableAdapter1.ClearBeforeFill = True
        '
        'VpizlazI_STATableAdapter1
        '
        Me.VpizlazI_STATableAdapter1.ClearBeforeFill = True
        '
        'VpizlazI_STA_POREZITableAdapter1
        '
        Me.VpizlazI_STA_POREZITableAdapter1.ClearBeforeFill = True
        '
        'VpizlazI_STA_TOTALTableAdapter1
        '
        Me.VpizlazI_STA_TOTALTableAdapter1.ClearBeforeFill = True
        '
        'AlroRen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 414)
        Me.Controls.Add(Me.txtPodaci)
        Me.Controls.Add(Me.gridZaglavlja)
        Me.Name = "AlroRen"
        Me.Text = "Alroren - modul za isporuku računa u Hyundai"
        Me.Controls.SetChildIndex(Me.gridZaglavlja, 0)
        Me.Controls.SetChildIndex(Me.txtPodaci, 0)
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAlroRen1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridZaglavlja As DominoConverter.GenericGrid
    Friend WithEvents txtPodaci As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents KomitentigodineTableAdapter1 As DominoConverter.dsAlroRenTableAdapters.KOMITENTIGODINETableAdapter
    Friend WithEvents DsAlroRen1 As DominoConverter.dsAlroRen
    Friend WithEvents VpizlazI_ZAGTableAdapter1 As DominoConverter.dsAlroRenTableAdapters.VPIZLAZI_ZAGTableAdapter
    Friend WithEvents VpizlazI_STATableAdapter1 As DominoConverter.dsAlroRenTableAdapters.VPIZLAZI_STATableAdapter
    Friend WithEvents VpizlazI_STA_POREZITableAdapter1 As DominoConverter.dsAlroRenTableAdapters.VPIZLAZI_STA_POREZITableAdapter
    Friend WithEvents VpizlazI_STA_TOTALTableAdapter1 As DominoConverter.dsAlroRenTableAdapters.VPIZLAZI_STA_TOTALTableAdapter
End Class
