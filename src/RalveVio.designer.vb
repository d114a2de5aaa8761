<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RalveVio
    Inherits BaseImporterForm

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
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RalveVio))
        Me.ExcelGridExporter = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.txtPodaci = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.gridZaglavlja = New DominoConverter.GenericGrid()
        Me.DsFreeTables1 = New DominoConverter.dsFreeTables()
        Me.bsFreePartneri = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreeTables1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFreePartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPodaci
        '
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        EditorButton1.Text = "RalveVio izvorni podaci"
        Me.txtPodaci.ButtonsLeft.Add(EditorButton1)
        Appearance5.FontData.SizeInPoints = 10.0!
        Appearance5.Image = My.Resources.Download_From_Harddisk
        EditorButton2.Appearance = Appearance5
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        EditorButton2.Text = "Izbor"
        EditorButton2.Width = 80
        Appearance6.FontData.SizeInPoints = 10.0!
        Appearance6.Image = My.Resources.Domino
        EditorButton3.Appearance = Appearance6
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        EditorButton3.Text = "Domino"
        EditorButton3.Width = 80
        Me.txtPodaci.ButtonsRight.Add(EditorButton2)
        Me.txtPodaci.ButtonsRight.Add(EditorButton3)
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
        Me.gridZaglavlja.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridZaglavlja.DisplayLayout.Appearance = Appearance7
        Me.gridZaglavlja.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance8.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.GroupByBox.Appearance = Appearance8
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance9
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance10.BackColor2 = System.Drawing.SystemColors.Control
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.PromptAppearance = Appearance10
        Me.gridZaglavlja.DisplayLayout.MaxColScrollRegions = 1
        Me.gridZaglavlja.DisplayLayout.MaxRowScrollRegions = 1
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveCellAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.SystemColors.Highlight
        Appearance2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.CardAreaAppearance = Appearance13
        Appearance3.BorderColor = System.Drawing.Color.Silver
        Appearance3.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridZaglavlja.DisplayLayout.Override.CellAppearance = Appearance3
        Me.gridZaglavlja.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridZaglavlja.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Appearance14.TextHAlignAsString = "Left"
        Me.gridZaglavlja.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.gridZaglavlja.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridZaglavlja.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.Color.Silver
        Me.gridZaglavlja.DisplayLayout.Override.RowAppearance = Appearance4
        Me.gridZaglavlja.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridZaglavlja.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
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
        'bsFreePartneri
        '
        Me.bsFreePartneri.DataMember = "PARTNERI"
        Me.bsFreePartneri.DataSource = Me.DsFreeTables1
        '
        'RalveVio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 520)
        Me.Controls.Add(Me.gridZaglavlja)
        Me.Controls.Add(Me.txtPodaci)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RalveVio"
        Me.Text = "Alat za uvoz podataka iz sustava RalveVio u Domino informacijski sustav"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.txtPodaci, 0)
        Me.Controls.SetChildIndex(Me.gridZaglavlja, 0)
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreeTables1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFreePartneri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPodaci As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents gridZaglavlja As DominoConverter.GenericGrid
    Friend WithEvents DsFreeTables1 As DominoConverter.dsFreeTables
    Friend WithEvents bsFreePartneri As System.Windows.Forms.BindingSource
    Friend WithEvents ExcelGridExporter As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
End Class
