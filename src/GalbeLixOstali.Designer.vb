<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GalbeLixOstali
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
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GalbeLixOstali))
        Me.txtPodaci = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.gridZaglavlja = New DominoConverter.GenericGrid()
        Me.gridStavke = New DominoConverter.GenericGrid()
        Me.txtTecaj = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txtProvizija = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.chkForceTxt = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.DsGalbelixServer1 = New DominoConverter.dsGalbelixServer()
        Me.IzuzeciTableAdapter1 = New DominoConverter.dsGalbelixServerTableAdapters.IzuzeciTableAdapter()
        Me.TaHelper1 = New DominoConverter.dsGalbelixServerTableAdapters.TAHelper()
        Me.VpizlaziVolumeTableAdapter1 = New DominoConverter.dsGalbelixServerTableAdapters.VPIZLAZIVolumeTableAdapter()
        Me.KasaVolumeTableAdapter1 = New DominoConverter.dsGalbelixServerTableAdapters.KasaVolumeTableAdapter()
        Me.btnSMS_CreditCardDenial = New Infragistics.Win.Misc.UltraButton()
        Me.btnSMS_Confirmal = New Infragistics.Win.Misc.UltraButton()
        Me.btnSMS_Request = New Infragistics.Win.Misc.UltraButton()
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTecaj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProvizija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkForceTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGalbelixServer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPodaci
        '
        Me.txtPodaci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EditorButton1.ButtonStyle = CType(24, Infragistics.Win.UIElementButtonStyle)
        EditorButton1.Text = "Galbelix izvorni podaci"
        Me.txtPodaci.ButtonsLeft.Add(EditorButton1)
        Appearance1.FontData.SizeInPoints = 10.0!
        Appearance1.Image = My.Resources.Download_From_Harddisk
        EditorButton2.Appearance = Appearance1
        EditorButton2.ButtonStyle = CType(24, Infragistics.Win.UIElementButtonStyle)
        EditorButton2.Text = "Izbor"
        EditorButton2.Width = 80
        Appearance2.FontData.SizeInPoints = 10.0!
        Appearance2.Image = My.Resources.Domino
        EditorButton3.Appearance = Appearance2
        EditorButton3.ButtonStyle = CType(24, Infragistics.Win.UIElementButtonStyle)
        EditorButton3.Text = "Domino"
        EditorButton3.Width = 80
        Me.txtPodaci.ButtonsRight.Add(EditorButton2)
        Me.txtPodaci.ButtonsRight.Add(EditorButton3)
        Me.txtPodaci.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPodaci.Location = New System.Drawing.Point(0, 0)
        Me.txtPodaci.Name = "txtPodaci"
        Me.txtPodaci.Size = New System.Drawing.Size(431, 31)
        Me.txtPodaci.TabIndex = 0
        Me.txtPodaci.Text = "Podaci nisu izabrani"
        '
        'gridZaglavlja
        '
        Me.gridZaglavlja.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridZaglavlja.DisplayLayout.Appearance = Appearance3
        Me.gridZaglavlja.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance5
        Me.gridZaglavlja.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance6.BackColor2 = System.Drawing.SystemColors.Control
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridZaglavlja.DisplayLayout.GroupByBox.PromptAppearance = Appearance6
        Me.gridZaglavlja.DisplayLayout.MaxColScrollRegions = 1
        Me.gridZaglavlja.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveCellAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.SystemColors.Highlight
        Appearance8.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridZaglavlja.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridZaglavlja.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridZaglavlja.DisplayLayout.Override.CellAppearance = Appearance10
        Me.gridZaglavlja.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridZaglavlja.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.gridZaglavlja.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Appearance12.TextHAlignAsString = "Left"
        Me.gridZaglavlja.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.gridZaglavlja.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridZaglavlja.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.Color.Silver
        Me.gridZaglavlja.DisplayLayout.Override.RowAppearance = Appearance13
        Me.gridZaglavlja.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridZaglavlja.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.gridZaglavlja.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridZaglavlja.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridZaglavlja.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridZaglavlja.Location = New System.Drawing.Point(12, 37)
        Me.gridZaglavlja.Name = "gridZaglavlja"
        Me.gridZaglavlja.Size = New System.Drawing.Size(769, 179)
        Me.gridZaglavlja.TabIndex = 2
        Me.gridZaglavlja.Text = "Popis narudžbi"
        '
        'gridStavke
        '
        Me.gridStavke.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridStavke.DisplayLayout.Appearance = Appearance15
        Me.gridStavke.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.gridStavke.DisplayLayout.GroupByBox.Appearance = Appearance16
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridStavke.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance17
        Me.gridStavke.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance18.BackColor2 = System.Drawing.SystemColors.Control
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridStavke.DisplayLayout.GroupByBox.PromptAppearance = Appearance18
        Me.gridStavke.DisplayLayout.MaxColScrollRegions = 1
        Me.gridStavke.DisplayLayout.MaxRowScrollRegions = 1
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridStavke.DisplayLayout.Override.ActiveCellAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.SystemColors.Highlight
        Appearance20.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridStavke.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Me.gridStavke.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridStavke.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Me.gridStavke.DisplayLayout.Override.CardAreaAppearance = Appearance21
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridStavke.DisplayLayout.Override.CellAppearance = Appearance22
        Me.gridStavke.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridStavke.DisplayLayout.Override.CellPadding = 0
        Appearance23.BackColor = System.Drawing.SystemColors.Control
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        Me.gridStavke.DisplayLayout.Override.GroupByRowAppearance = Appearance23
        Appearance24.TextHAlignAsString = "Left"
        Me.gridStavke.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.gridStavke.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridStavke.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.Color.Silver
        Me.gridStavke.DisplayLayout.Override.RowAppearance = Appearance25
        Me.gridStavke.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridStavke.DisplayLayout.Override.TemplateAddRowAppearance = Appearance26
        Me.gridStavke.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridStavke.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridStavke.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.gridStavke.Location = New System.Drawing.Point(12, 223)
        Me.gridStavke.Name = "gridStavke"
        Me.gridStavke.Size = New System.Drawing.Size(769, 157)
        Me.gridStavke.TabIndex = 3
        Me.gridStavke.Text = "Stavke narudžbi"
        '
        'txtTecaj
        '
        Me.txtTecaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EditorButton4.ButtonStyle = CType(24, Infragistics.Win.UIElementButtonStyle)
        EditorButton4.Text = "Tečaj"
        Me.txtTecaj.ButtonsLeft.Add(EditorButton4)
        Me.txtTecaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.txtTecaj.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.txtTecaj.FormatString = "##0.00000000"
        Me.txtTecaj.Location = New System.Drawing.Point(437, 0)
        Me.txtTecaj.MaskInput = "nnn.nnnnnnnn"
        Me.txtTecaj.Name = "txtTecaj"
        Me.txtTecaj.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtTecaj.Size = New System.Drawing.Size(199, 31)
        Me.txtTecaj.TabIndex = 5
        '
        'txtProvizija
        '
        Me.txtProvizija.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EditorButton5.ButtonStyle = CType(24, Infragistics.Win.UIElementButtonStyle)
        EditorButton5.Text = "Provizija"
        Me.txtProvizija.ButtonsLeft.Add(EditorButton5)
        Me.txtProvizija.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.txtProvizija.FormatProvider = New System.Globalization.CultureInfo("hr-HR")
        Me.txtProvizija.FormatString = "##0.00"
        Me.txtProvizija.Location = New System.Drawing.Point(642, 0)
        Me.txtProvizija.Name = "txtProvizija"
        Me.txtProvizija.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtProvizija.Size = New System.Drawing.Size(139, 31)
        Me.txtProvizija.TabIndex = 6
        '
        'chkForceTxt
        '
        Me.chkForceTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkForceTxt.Checked = True
        Me.chkForceTxt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkForceTxt.Location = New System.Drawing.Point(12, 476)
        Me.chkForceTxt.Name = "chkForceTxt"
        Me.chkForceTxt.Size = New System.Drawing.Size(206, 20)
        Me.chkForceTxt.TabIndex = 9
        Me.chkForceTxt.Text = "Koristi text datoteku umjesto XML"
        '
        'DsGalbelixServer1
        '
        Me.DsGalbelixServer1.DataSetName = "dsGalbelixServer"
        Me.DsGalbelixServer1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IzuzeciTableAdapter1
        '
        Me.IzuzeciTableAdapter1.ClearBeforeFill = True
        '
        'VpizlaziVolumeTableAdapter1
        '
        Me.VpizlaziVolumeTableAdapter1.ClearBeforeFill = True
        '
        'KasaVolumeTableAdapter1
        '
        Me.KasaVolumeTableAdapter1.ClearBeforeFill = True
        '
        'btnSMS_CreditCardDenial
        '
        Me.btnSMS_CreditCardDenial.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance27.Image = My.Resources.sms_128
        Me.btnSMS_CreditCardDenial.Appearance = Appearance27
        Me.btnSMS_CreditCardDenial.ImageSize = New System.Drawing.Size(64, 64)
        Me.btnSMS_CreditCardDenial.Location = New System.Drawing.Point(620, 403)
        Me.btnSMS_CreditCardDenial.Name = "btnSMS_CreditCardDenial"
        Me.btnSMS_CreditCardDenial.Size = New System.Drawing.Size(161, 68)
        Me.btnSMS_CreditCardDenial.TabIndex = 16
        Me.btnSMS_CreditCardDenial.TabStop = False
        Me.btnSMS_CreditCardDenial.Text = "NEUSPJELA AUTORIZACIJA"
        '
        'btnSMS_Confirmal
        '
        Me.btnSMS_Confirmal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance28.Image = My.Resources.sms_128
        Me.btnSMS_Confirmal.Appearance = Appearance28
        Me.btnSMS_Confirmal.ImageSize = New System.Drawing.Size(64, 64)
        Me.btnSMS_Confirmal.Location = New System.Drawing.Point(190, 403)
        Me.btnSMS_Confirmal.Name = "btnSMS_Confirmal"
        Me.btnSMS_Confirmal.Size = New System.Drawing.Size(161, 68)
        Me.btnSMS_Confirmal.TabIndex = 15
        Me.btnSMS_Confirmal.TabStop = False
        Me.btnSMS_Confirmal.Text = "PODIZANJE ROBE"
        '
        'btnSMS_Request
        '
        Me.btnSMS_Request.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance29.Image = My.Resources.sms_128
        Me.btnSMS_Request.Appearance = Appearance29
        Me.btnSMS_Request.ImageSize = New System.Drawing.Size(64, 64)
        Me.btnSMS_Request.Location = New System.Drawing.Point(12, 403)
        Me.btnSMS_Request.Name = "btnSMS_Request"
        Me.btnSMS_Request.Size = New System.Drawing.Size(161, 68)
        Me.btnSMS_Request.TabIndex = 14
        Me.btnSMS_Request.TabStop = False
        Me.btnSMS_Request.Text = "ZAHTJEV"
        '
        'GalbeLixOstali
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 522)
        Me.Controls.Add(Me.btnSMS_CreditCardDenial)
        Me.Controls.Add(Me.btnSMS_Confirmal)
        Me.Controls.Add(Me.btnSMS_Request)
        Me.Controls.Add(Me.chkForceTxt)
        Me.Controls.Add(Me.txtProvizija)
        Me.Controls.Add(Me.txtTecaj)
        Me.Controls.Add(Me.gridZaglavlja)
        Me.Controls.Add(Me.gridStavke)
        Me.Controls.Add(Me.txtPodaci)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GalbeLixOstali"
        Me.Text = "Alat za uvoz podataka iz sustava Galbelix u Domino informacijski sustav"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.txtPodaci, 0)
        Me.Controls.SetChildIndex(Me.gridStavke, 0)
        Me.Controls.SetChildIndex(Me.gridZaglavlja, 0)
        Me.Controls.SetChildIndex(Me.txtTecaj, 0)
        Me.Controls.SetChildIndex(Me.txtProvizija, 0)
        Me.Controls.SetChildIndex(Me.chkForceTxt, 0)
        Me.Controls.SetChildIndex(Me.btnSMS_Request, 0)
        Me.Controls.SetChildIndex(Me.btnSMS_Confirmal, 0)
        Me.Controls.SetChildIndex(Me.btnSMS_CreditCardDenial, 0)
        CType(Me.txtPodaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridZaglavlja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridStavke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTecaj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProvizija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkForceTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGalbelixServer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPodaci As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents gridZaglavlja As DominoConverter.GenericGrid
    Friend WithEvents gridStavke As DominoConverter.GenericGrid
    Friend WithEvents txtTecaj As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtProvizija As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents chkForceTxt As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents DsGalbelixServer1 As DominoConverter.dsGalbelixServer
    Friend WithEvents IzuzeciTableAdapter1 As DominoConverter.dsGalbelixServerTableAdapters.IzuzeciTableAdapter
    Friend WithEvents TaHelper1 As DominoConverter.dsGalbelixServerTableAdapters.TAHelper
    Friend WithEvents VpizlaziVolumeTableAdapter1 As DominoConverter.dsGalbelixServerTableAdapters.VPIZLAZIVolumeTableAdapter
    Friend WithEvents KasaVolumeTableAdapter1 As DominoConverter.dsGalbelixServerTableAdapters.KasaVolumeTableAdapter
    Friend WithEvents btnSMS_CreditCardDenial As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSMS_Confirmal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSMS_Request As Infragistics.Win.Misc.UltraButton
End Class
