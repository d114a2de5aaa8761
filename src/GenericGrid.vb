' Gives a read-only UltraGrid subclass a fixed look and behaviour each time its layout
' initializes, then lets consumers adjust it through a custom event. The layout handler sets
' auto-fit columns, borderless cells, multi-column sorting, Outlook-style group-by and per-band
' row filtering, and installs the draw filter below. That filter suppresses default cell borders
' and paints one raised right edge per cell, so columns stay separated while rows show no borders.
Imports System.Windows.Forms
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Public Class GenericGrid
    Inherits UltraGrid

    ''' <summary>
    ''' Handles InitializeLayout, so these settings are applied again over each new layout.
    ''' </summary>
    Private Sub GenericGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Me.InitializeLayout
        With Me.DisplayLayout
            .AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
            .Appearance.BackColor = System.Drawing.SystemColors.ControlLightLight
            .EmptyRowSettings.ShowEmptyRows = False
            .EmptyRowSettings.Style = EmptyRowStyle.AlignWithDataRows
            .MaxColScrollRegions = 1
            .MaxRowScrollRegions = 1
            .ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
            .ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate

            .Override.BorderStyleCell = UIElementBorderStyle.None
            .Override.BorderStyleRow = UIElementBorderStyle.None
            .Override.BorderStyleHeader = UIElementBorderStyle.None
            .Override.ButtonStyle = UIElementButtonStyle.Flat

            .GroupByBox.Prompt = "Dovucite ovdje naslov kolone, kako biste izvršili grupiranje po njoj!"

            ' Adding, deleting and editing are all turned off, and a cell click selects the whole
            ' row instead of entering the cell.
            .Override.AllowAddNew = AllowAddNew.No
            .Override.AllowDelete = DefaultableBoolean.False
            .Override.AllowUpdate = DefaultableBoolean.False

            .Override.CellMultiLine = DefaultableBoolean.False
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
            .Override.HeaderAppearance.FontData.Bold = DefaultableBoolean.False
            .Override.NullText = ""

            .Override.AllowGroupBy = DefaultableBoolean.True
            .ViewStyleBand = ViewStyleBand.OutlookGroupBy

            Dim BandEnumerator As BandEnumerator
            ' Filtering is enabled band by band; with no bands the loop is skipped.
            If .Bands.Count > 0 Then
                Dim Band As UltraGridBand
                BandEnumerator = .Bands.GetEnumerator
                While BandEnumerator.MoveNext
                    Band = BandEnumerator.Current
                    Band.Override.AllowRowFiltering = DefaultableBoolean.True
                End While
            End If

            Me.DrawFilter = New NoRowBorders_DrawFilter()
        End With
        ' Raised last so that handlers see the finished defaults and can override any of them.
        RaiseEvent PrivateInitializeLayout()
    End Sub
    Public Event PrivateInitializeLayout()
End Class

Public Class NoRowBorders_DrawFilter
    Implements IUIElementDrawFilter

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returning True at BeforeDrawBorders skips the default border. AfterDrawElement then draws
    ''' only the right edge, one pixel taller at top and bottom, so the edges of stacked cells join
    ''' into a continuous line. Other phases return False and draw normally.
    ''' </summary>
    Public Function DrawElement(ByVal drawPhase As DrawPhase, ByRef drawParams As UIElementDrawParams) As Boolean Implements IUIElementDrawFilter.DrawElement
        Select Case drawPhase
            Case DrawPhase.BeforeDrawBorders
                Return True
            Case DrawPhase.AfterDrawElement
                ' The cast holds because GetPhasesToFilter asks for phases only on cell elements.
                Dim cell As UltraWinGrid.CellUIElement = DirectCast(drawParams.Element, UltraWinGrid.CellUIElement)

                drawParams.DrawBorders(UIElementBorderStyle.Raised, Border3DSide.Right, Rectangle.Inflate(cell.Rect, 0, 1))

                Return True
            Case Else
        End Select
    End Function

    Public Function GetPhasesToFilter(ByRef drawParams As UIElementDrawParams) As DrawPhase Implements IUIElementDrawFilter.GetPhasesToFilter
        ' Any other element gets zero, meaning no phases, so it is drawn untouched.
        If TypeOf drawParams.Element Is UltraWinGrid.CellUIElement Then
            Return DrawPhase.BeforeDrawBorders Or DrawPhase.AfterDrawElement
        End If
    End Function

End Class
