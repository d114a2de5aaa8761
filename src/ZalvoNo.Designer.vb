<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalvoNo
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
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ZALVONO", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SIFRA")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OSTALI_PODACI")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAZIV")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MJERA_U_TRMJERI")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMPORT_VPC")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraEditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gridZaglavlja = New DominoConverter.GenericGrid
        Me.DsFreeTables1 = New DominoConverter.dsFreeTables
        Me.txtPodaci = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreeTables1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridZaglavlja
        '
        Me.gridZaglavlja.DataMember = "ZALVONO"
        Me.gridZaglavlja.DataSource = Me.DsFreeTables1
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridZaglavlja.DisplayLayout.Appearance = Appearance4
        Me.gridZaglavlja.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 212
        UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 84
        UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 226
        UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 93
        UltraGridColumn5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 71
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        UltraGridBand1.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridZaglavlja.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridZaglavlja.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched
        Me.gridZaglavlja.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched
        Me.gridZaglavlja.DisplayLayout.GroupByBox.Prompt = "Dovucite ovdje naslov kolone, kako biste izvršili grupiranje po njoj!"
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance8.BackColor2 = System.Drawing.SystemColors.Control
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
        Me.gridZaglavlja.DisplayLayout.MaxColScrollRegions = 1
        Me.gridZaglavlja.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.SystemColors.Highlight
        Appearance10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.gridZaglavlja.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.gridZaglavlja.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridZaglavlja.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridZaglavlja.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridZaglavlja.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance3.BorderColor = System.Drawing.Color.Silver
        Appearance3.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridZaglavlja.DisplayLayout.Override.CellAppearance = Appearance3
        Me.gridZaglavlja.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.gridZaglavlja.DisplayLayout.Override.CellMultiLine = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridZaglavlja.DisplayLayout.Override.CellPadding = 0
        Appearance12.BackColor = System.Drawing.SystemColors.Control
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.GroupByRowAppearance = Appearance12
        Appearance13.FontData.BoldAsString = "False"
        Appearance13.TextHAlignAsString = "Left"
        Me.gridZaglavlja.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.gridZaglavlja.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridZaglavlja.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Me.gridZaglavlja.DisplayLayout.Override.NullText = ""
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Me.gridZaglavlja.DisplayLayout.Override.RowAppearance = Appearance14
        Me.gridZaglavlja.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridZaglavlja.DisplayLayout.Override.TemplateAddRowAppearance = Appearance15
        Me.gridZaglavlja.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridZaglavlja.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridZaglavlja.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridZaglavlja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridZaglavlja.Location = New System.Drawing.Point(0, 31)
        Me.gridZaglavlja.Name = "gridZaglavlja"
        Me.gridZaglavlja.Size = New System.Drawing.Size(688, 360)
        Me.gridZaglavlja.TabIndex = 4
        Me.gridZaglavlja.Text = "Računi"
        '
        'DsFreeTables1
        '
        Me.DsFreeTables1.DataSetName = "dsFreeTables"
        Me.DsFreeTables1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtPodaci
        '
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        EditorButton1.Text = "Izvorni podaci"
        Me.txtPodaci.ButtonsLeft.Add(EditorButton1)
        Appearance1.FontData.SizeInPoints = 10.0!
        Appearance1.Image = My.Resources.Resources.Download_From_Harddisk
        EditorButton2.Appearance = Appearance1
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        EditorButton2.Text = "Izbor"
        EditorButton2.Width = 80
        Appearance2.FontData.SizeInPoints = 10.0!
        Appearance2.Image = My.Resources.Resources.Domino
        UltraEditorButton1.Appearance = Appearance2
        UltraEditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        UltraEditorButton1.Text = "Domino"
        UltraEditorButton1.Width = 80
        Me.txtPodaci.ButtonsRight.Add(EditorButton2)
        Me.txtPodaci.ButtonsRight.Add(UltraEditorButton1)
        Me.txtPodaci.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPodaci.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPodaci.Location = New System.Drawing.Point(0, 0)
        Me.txtPodaci.Name = "txtPodaci"
        Me.txtPodaci.Size = New System.Drawing.Size(688, 31)
        Me.txtPodaci.TabIndex = 3
        Me.txtPodaci.Text = "Podaci nisu izabrani"
        '
        'ZalvoNo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 414)
        Me.Controls.Add(Me.gridZaglavlja)
        Me.Controls.Add(Me.txtPodaci)
        Me.Name = "ZalvoNo"
        Me.Text = "ZalvoNo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.txtPodaci, 0)
        Me.Controls.SetChildIndex(Me.gridZaglavlja, 0)
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreeTables1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridZaglavlja As GenericGrid
    Friend WithEvents txtPodaci As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DsFreeTables1 As DominoConverter.dsFreeTables
End Class
