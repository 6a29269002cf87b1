' Stand-in for the maker's VBCommon control library (VBCommon.Control.Grid.CsDataGridView),
' written from this program's calls: a DataGridView with column factories, ClearText and SortByList.
Namespace VBCommon.Control.Grid

    Public Class CsDataGridView
        Inherits DataGridView

        ''' <summary>When True, every cell takes only digits, "." and "-" while edited.</summary>
        Public Property IsOnlyInputNumber As Boolean

        ''' <summary>
        ''' Makes no columns of its own when a DataSource is bound: the forms add every column with
        ''' its DataPropertyName, and binding fills those.
        ''' </summary>
        Public Sub New()
            AutoGenerateColumns = False
        End Sub

        ''' <summary>
        ''' Raises CellValueNeeded only in virtual mode, as .NET does (mono raises it for every empty
        ''' unbound cell).
        ''' </summary>
        Protected Overrides Sub OnCellValueNeeded(ByVal e As DataGridViewCellValueEventArgs)
            If VirtualMode Then MyBase.OnCellValueNeeded(e)
        End Sub

        ''' <summary>Clears the value of every cell.</summary>
        Public Sub ClearText()
            For Each row As DataGridViewRow In Rows
                If Not row.IsNewRow Then
                    For Each cell As DataGridViewCell In row.Cells
                        cell.Value = Nothing
                    Next
                End If
            Next
        End Sub

        ''' <summary>
        ''' Sorts the rows ascending by the given column indexes, the first the main key. Numbers
        ''' compare as numbers and come before text; empty cells go last. A bound grid whose
        ''' DataSource is a list gets its list items reordered.
        ''' </summary>
        Public Sub SortByList(ByVal columnIndexes As List(Of Integer))
            EndEdit()
            Dim keys = columnIndexes.Where(Function(c) c >= 0 AndAlso c < ColumnCount).ToList()
            Dim rowList = Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
            Dim sorted = rowList.OrderBy(Function(r) r, New RowComparer(keys)).ToList()
            Dim boundList = TryCast(DataSource, IList)
            If boundList IsNot Nothing Then
                Dim items = sorted.Select(Function(r) r.DataBoundItem).ToList()
                boundList.Clear()
                For Each boundItem In items
                    boundList.Add(boundItem)
                Next
                CType(BindingContext(DataSource, DataMember), CurrencyManager).Refresh()
            Else
                Dim values = sorted.Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray()).ToList()
                For i As Integer = 0 To rowList.Count - 1
                    For c As Integer = 0 To values(i).Length - 1
                        rowList(i).Cells(c).Value = values(i)(c)
                    Next
                Next
            End If
        End Sub

        Private Class RowComparer
            Implements IComparer(Of DataGridViewRow)

            Private ReadOnly keys As List(Of Integer)

            Public Sub New(ByVal keys As List(Of Integer))
                Me.keys = keys
            End Sub

            Public Function Compare(ByVal x As DataGridViewRow, ByVal y As DataGridViewRow) As Integer Implements IComparer(Of DataGridViewRow).Compare
                For Each c In keys
                    Dim result = CompareValues(x.Cells(c).Value, y.Cells(c).Value)
                    If result <> 0 Then Return result
                Next
                Return 0
            End Function

            Private Shared Function Rank(ByVal v As Object) As Integer
                If v Is Nothing OrElse IsDBNull(v) OrElse v.ToString().Trim() = "" Then Return 2
                If IsNumeric(v) Then Return 0
                Return 1
            End Function

            Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
                Dim ra = Rank(a), rb = Rank(b)
                If ra <> rb Then Return ra.CompareTo(rb)
                If ra = 0 Then Return CDbl(a).CompareTo(CDbl(b))
                If ra = 1 Then Return String.Compare(a.ToString(), b.ToString())
                Return 0
            End Function
        End Class

        Protected Overrides Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
            If Not ContainsFocus Then e.Cancel = True : Return
            MyBase.OnCellBeginEdit(e)
        End Sub

        Protected Overrides Sub OnEditingControlShowing(ByVal e As DataGridViewEditingControlShowingEventArgs)
            MyBase.OnEditingControlShowing(e)
            RemoveHandler e.Control.KeyPress, AddressOf NumberKeyPress
            Dim col = CurrentCell.OwningColumn
            If IsOnlyInputNumber OrElse TypeOf col Is DataGridViewNumberTextBoxColumn OrElse TypeOf col Is DataGridViewDecimalTextBoxColumn Then
                AddHandler e.Control.KeyPress, AddressOf NumberKeyPress
            End If
        End Sub

        Private Sub NumberKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> "-"c Then
                e.Handled = True
            End If
        End Sub

        ' Check-box columns hold the strings "1"/"0" (TrueValue/FalseValue), but Mono's check-box cell
        ' paints and toggles Boolean values only (and raises no dirty-state event), so the grid
        ' paints such cells itself and toggles them by setting the value at once.

        Private Function TextCheckBoxCell(ByVal col As Integer, ByVal row As Integer) As DataGridViewCheckBoxCell
            If col < 0 OrElse row < 0 Then Return Nothing
            Dim cell = TryCast(Me(col, row), DataGridViewCheckBoxCell)
            If cell Is Nothing OrElse cell.TrueValue Is Nothing OrElse TypeOf cell.Value Is Boolean Then Return Nothing
            Return cell
        End Function

        Private Function ToggleTextCheckBox(ByVal col As Integer, ByVal row As Integer) As Boolean
            Dim cell = TextCheckBoxCell(col, row)
            If cell Is Nothing OrElse cell.ReadOnly Then Return False
            cell.Value = If(Equals(cell.Value, cell.TrueValue), cell.FalseValue, cell.TrueValue)
            Return True
        End Function

        Protected Overrides Sub OnCellContentClick(ByVal e As DataGridViewCellEventArgs)
            If Not ToggleTextCheckBox(e.ColumnIndex, e.RowIndex) Then MyBase.OnCellContentClick(e)
        End Sub

        Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Space AndAlso CurrentCell IsNot Nothing AndAlso ToggleTextCheckBox(CurrentCell.ColumnIndex, CurrentCell.RowIndex) Then Return
            MyBase.OnKeyUp(e)
        End Sub

        ''' <summary>
        ''' Draws the text of a cell lower than a line of its font clipped to the cell, as Windows
        ''' does (under mono, libgdiplus leaves such text out).
        ''' </summary>
        Private Sub PaintClippedText(ByVal e As DataGridViewCellPaintingEventArgs)
            Dim h As Integer = e.CellStyle.Font.Height
            If e.Handled OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.CellBounds.Height - 4 > h Then Return
            e.Paint(e.ClipBounds, e.PaintParts And Not DataGridViewPaintParts.ContentForeground)
            Dim a As Integer = e.CellStyle.Alignment
            Dim flags = TextFormatFlags.NoPrefix Or If((a And &H444) <> 0, TextFormatFlags.Right, If((a And &H222) <> 0, TextFormatFlags.HorizontalCenter, TextFormatFlags.Left))
            Dim selected As Boolean = (e.State And DataGridViewElementStates.Selected) <> 0
            Dim saved = e.Graphics.Save()
            e.Graphics.IntersectClip(e.CellBounds)
            TextRenderer.DrawText(e.Graphics, Convert.ToString(e.FormattedValue), e.CellStyle.Font,
                                  New Rectangle(e.CellBounds.X + 2, e.CellBounds.Y + (e.CellBounds.Height - h) \ 2, e.CellBounds.Width - 4, h),
                                  If(selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor), flags)
            e.Graphics.Restore(saved)
            e.Handled = True
        End Sub

        Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            Dim cell = TextCheckBoxCell(e.ColumnIndex, e.RowIndex)
            If cell Is Nothing Then PaintClippedText(e)
            If e.Handled OrElse cell Is Nothing Then Return
            e.PaintBackground(e.ClipBounds, cell.Selected)
            Dim glyph = CheckBoxRenderer.GetGlyphSize(e.Graphics, VisualStyles.CheckBoxState.UncheckedNormal)
            Dim pt As New Point(e.CellBounds.X + (e.CellBounds.Width - glyph.Width) \ 2, e.CellBounds.Y + (e.CellBounds.Height - glyph.Height) \ 2)
            CheckBoxRenderer.DrawCheckBox(e.Graphics, pt, If(Equals(cell.Value, cell.TrueValue), VisualStyles.CheckBoxState.CheckedNormal, VisualStyles.CheckBoxState.UncheckedNormal))
            e.Handled = True
        End Sub

        ''' <summary>
        ''' Shows a combo cell's value as the DisplayMember of its item (Mono's combo cell shows the value
        ''' itself).
        ''' </summary>
        Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            Dim col = If(e.ColumnIndex < 0, Nothing, TryCast(Columns(e.ColumnIndex), DataGridViewComboBoxColumn))
            Dim items = If(col Is Nothing, Nothing, TryCast(col.DataSource, IList))
            If items Is Nothing OrElse e.Value Is Nothing OrElse e.FormattingApplied Then Return
            For Each listItem In items
                Dim props = ComponentModel.TypeDescriptor.GetProperties(listItem)
                If Convert.ToString(props(col.ValueMember).GetValue(listItem)) = e.Value.ToString() Then
                    e.Value = Convert.ToString(props(col.DisplayMember).GetValue(listItem))
                    e.FormattingApplied = True
                    Return
                End If
            Next
        End Sub

        ''' <summary>
        ''' A value that code puts into the cell being edited goes into its editor too, as in .NET (mono
        ''' keeps the editor's old text and writes it back over the value when the edit ends).
        ''' </summary>
        Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If e.ColumnIndex >= ColumnCount OrElse e.RowIndex >= RowCount OrElse CurrentCellAddress <> New Point(e.ColumnIndex, e.RowIndex) OrElse Not IsCurrentCellInEditMode Then Return
            If Not IsCurrentCellDirty AndAlso EditingControl.Text <> Convert.ToString(CurrentCell.FormattedValue) Then RefreshEdit()
        End Sub

        Protected Overrides Function CreateColumnsInstance() As DataGridViewColumnCollection
            Return New ColumnCollection(Me)
        End Function

        ''' <summary>
        ''' Ends the edit before the columns go (mono commits the cell being edited after its column
        ''' is gone, fails, and leaves the grid unusable).
        ''' </summary>
        Private Class ColumnCollection
            Inherits DataGridViewColumnCollection

            Private ReadOnly grid As DataGridView

            Public Sub New(ByVal grid As DataGridView)
                MyBase.New(grid)
                Me.grid = grid
            End Sub

            Public Overrides Sub Clear()
                grid.EndEdit()
                MyBase.Clear()
            End Sub
        End Class

        ' Column factories. Columns are not sortable by a header click: the forms sort through
        ' SortByList. A maxInputLength of 0 means no limit.

        Private Shared Function Setup(Of T As DataGridViewColumn)(ByVal col As T, ByVal header As String, ByVal dataPropertyName As String, ByVal width As Integer) As T
            col.HeaderText = header
            col.DataPropertyName = dataPropertyName
            col.Width = width
            col.SortMode = DataGridViewColumnSortMode.NotSortable
            Return col
        End Function

        Public Shared Function CreateGridViewTextBoxColumn(ByVal header As String, ByVal dataPropertyName As String, ByVal width As Integer, ByVal alignment As DataGridViewContentAlignment, Optional ByVal maxInputLength As Integer = 0) As DataGridViewColumn
            Dim col = Setup(New DataGridViewTextBoxColumn(), header, dataPropertyName, width)
            col.DefaultCellStyle.Alignment = alignment
            If maxInputLength > 0 Then col.MaxInputLength = maxInputLength
            Return col
        End Function

        ''' <summary>The three trailing flags are passed by every caller; what they selected is not known from the calls, so they are accepted and not used.</summary>
        Public Shared Function CreateGridViewNumberTextBoxColumn(ByVal header As String, ByVal headerAlignment As DataGridViewContentAlignment, ByVal dataPropertyName As String, ByVal width As Integer, ByVal alignment As DataGridViewContentAlignment, ByVal maxInputLength As Integer, ByVal option1 As Boolean, ByVal option2 As Boolean, ByVal option3 As Boolean) As DataGridViewColumn
            Dim col = Setup(New DataGridViewNumberTextBoxColumn(), header, dataPropertyName, width)
            col.HeaderCell.Style.Alignment = headerAlignment
            col.DefaultCellStyle.Alignment = alignment
            If maxInputLength > 0 Then col.MaxInputLength = maxInputLength
            Return col
        End Function

        ''' <summary>decimalDigits sets the display format of numeric values; the two trailing flags are not known from the calls and are not used.</summary>
        Public Shared Function CreateGridViewDecimalTextBoxColumn(ByVal header As String, ByVal dataPropertyName As String, ByVal width As Integer, ByVal alignment As DataGridViewContentAlignment, ByVal maxInputLength As Integer, ByVal decimalDigits As Integer, ByVal option1 As Boolean, ByVal option2 As Boolean) As DataGridViewColumn
            Dim col = Setup(New DataGridViewDecimalTextBoxColumn(), header, dataPropertyName, width)
            col.DefaultCellStyle.Alignment = alignment
            col.DefaultCellStyle.Format = "F" & decimalDigits
            If maxInputLength > 0 Then col.MaxInputLength = maxInputLength
            Return col
        End Function

        ''' <summary>The trailing flag is not known from the calls and is not used.</summary>
        Public Shared Function CreateGridViewDateTextBoxColumn(ByVal header As String, ByVal dataPropertyName As String, ByVal width As Integer, ByVal option1 As Boolean) As DataGridViewColumn
            Return Setup(New DataGridViewTextBoxColumn(), header, dataPropertyName, width)
        End Function

        Public Shared Function CreateGridViewComboColumn(ByVal header As String, ByVal dataPropertyName As String, ByVal width As Integer, ByVal dataSource As Object, ByVal valueMember As String, ByVal displayMember As String) As DataGridViewColumn
            Dim col = Setup(New DataGridViewComboBoxColumn(), header, dataPropertyName, width)
            col.DataSource = dataSource
            col.ValueMember = valueMember
            col.DisplayMember = displayMember
            Return col
        End Function

        ''' <summary>Cell values are the strings "1" (ticked) and "0".</summary>
        Public Shared Function CreateGridViewCheckBoxColumn(ByVal header As String, ByVal dataPropertyName As String, ByVal width As Integer) As DataGridViewColumn
            Dim col = Setup(New DataGridViewCheckBoxColumn(), header, dataPropertyName, width)
            col.TrueValue = "1"
            col.FalseValue = "0"
            Return col
        End Function

    End Class

End Namespace
