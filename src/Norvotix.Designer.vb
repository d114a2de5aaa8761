<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Norvotix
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
        Me.components = New System.ComponentModel.Container()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Norvotix))
        Me.ExcelGridExporter = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.txtPodaci = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.gridZaglavlja = New DominoConverter.GenericGrid()
        Me.DsFreeTables1 = New DominoConverter.dsFreeTables()
        Me.icPartner = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.bsFreePartneri = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreeTables1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icPartner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFreePartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPodaci
        '
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        EditorButton1.Text = "Norvotix izvorni podaci"
        Me.txtPodaci.ButtonsLeft.Add(EditorButton1)
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        EditorButton2.Text = "Excel"
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        EditorButton3.Text = "Stari"
        Appearance9.FontData.SizeInPoints = 10.0!
        Appearance9.Image = Global.DominoConverter.My.Resources.Resources.Download_From_Harddisk
        EditorButton4.Appearance = Appearance9
        EditorButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        EditorButton4.Text = "Izbor"
        EditorButton4.Width = 80
        Appearance13.FontData.SizeInPoints = 10.0!
        Appearance13.Image = Global.DominoConverter.My.Resources.Resources.Domino
        EditorButton5.Appearance = Appearance13
        EditorButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        EditorButton5.Text = "Domino"
        EditorButton5.Width = 80
        Me.txtPodaci.ButtonsRight.Add(EditorButton2)
        Me.txtPodaci.ButtonsRight.Add(EditorButton3)
        Me.txtPodaci.ButtonsRight.Add(EditorButton4)
        Me.txtPodaci.ButtonsRight.Add(EditorButton5)
        Me.txtPodaci.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPodaci.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPodaci.Location = New System.Drawing.Point(0, 0)
        Me.txtPodaci.Name = "txtPodaci"
        Me.txtPodaci.Size = New System.Drawing.Size(785, 31)
        Me.txtPodaci.TabIndex = 0
        Me.txtPodaci.Text = "Podaci nisu izabrani"
        '
        'gridZaglavlja
        '
        Me.gridZaglavlja.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridZaglavlja.DisplayLayout.Appearance = Appearance24
        Me.gridZaglavlja.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance25.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance25.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance25.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.GroupByBox.Appearance = Appearance25
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance26
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance27.BackColor2 = System.Drawing.SystemColors.Control
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.PromptAppearance = Appearance27
        Me.gridZaglavlja.DisplayLayout.MaxColScrollRegions = 1
        Me.gridZaglavlja.DisplayLayout.MaxRowScrollRegions = 1
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveCellAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.SystemColors.Highlight
        Appearance29.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveRowAppearance = Appearance29
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.CardAreaAppearance = Appearance30
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridZaglavlja.DisplayLayout.Override.CellAppearance = Appearance22
        Me.gridZaglavlja.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridZaglavlja.DisplayLayout.Override.CellPadding = 0
        Appearance14.BackColor = System.Drawing.SystemColors.Control
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.GroupByRowAppearance = Appearance14
        Appearance16.TextHAlignAsString = "Left"
        Me.gridZaglavlja.DisplayLayout.Override.HeaderAppearance = Appearance16
        Me.gridZaglavlja.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridZaglavlja.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Me.gridZaglavlja.DisplayLayout.Override.RowAppearance = Appearance15
        Me.gridZaglavlja.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridZaglavlja.DisplayLayout.Override.TemplateAddRowAppearance = Appearance17
        Me.gridZaglavlja.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridZaglavlja.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridZaglavlja.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridZaglavlja.Location = New System.Drawing.Point(4, 35)
        Me.gridZaglavlja.Name = "gridZaglavlja"
        Me.gridZaglavlja.Size = New System.Drawing.Size(778, 457)
        Me.gridZaglavlja.TabIndex = 2
        Me.gridZaglavlja.Text = "Računi"
        '
        'DsFreeTables1
        '
        Me.DsFreeTables1.DataSetName = "dsFreeTables"
        Me.DsFreeTables1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'icPartner
        '
        Me.icPartner.DataSource = Me.bsFreePartneri
        Me.icPartner.DisplayMember = "NAZIV"
        Me.icPartner.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
        Me.icPartner.Location = New System.Drawing.Point(620, 37)
        Me.icPartner.Name = "icPartner"
        Me.icPartner.Size = New System.Drawing.Size(144, 21)
        Me.icPartner.SortStyle = Infragistics.Win.ValueListSortStyle.Ascending
        Me.icPartner.TabIndex = 3
        Me.icPartner.Text = "Izbor partnera"
        Me.icPartner.ValueMember = "SIFRA"
        Me.icPartner.Visible = False
        '
        'bsFreePartneri
        '
        Me.bsFreePartneri.DataMember = "PARTNERI"
        Me.bsFreePartneri.DataSource = Me.DsFreeTables1
        '
        'Norvotix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 520)
        Me.Controls.Add(Me.icPartner)
        Me.Controls.Add(Me.gridZaglavlja)
        Me.Controls.Add(Me.txtPodaci)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Norvotix"
        Me.Text = "Alat za uvoz podataka iz sustava Norvotix u Domino informacijski sustav"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.txtPodaci, 0)
        Me.Controls.SetChildIndex(Me.gridZaglavlja, 0)
        Me.Controls.SetChildIndex(Me.icPartner, 0)
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreeTables1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icPartner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFreePartneri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPodaci As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents gridZaglavlja As GenericGrid
    Friend WithEvents DsFreeTables1 As DominoConverter.dsFreeTables
    Friend WithEvents icPartner As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents bsFreePartneri As System.Windows.Forms.BindingSource
    Friend WithEvents ExcelGridExporter As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
End Class
