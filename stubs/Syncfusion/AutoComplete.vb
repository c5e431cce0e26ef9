' Stands in for Syncfusion.Windows.Forms.Tools.AutoComplete (+ AutoCompleteItemEventArgs and the
' column info of its Columns). Typing in a control attached with SetAutoComplete lists the rows of
' DataSource (a DataTable) whose matching columns (all columns when none is marked
' MatchingColumn) contain the text, case-insensitive, in a list under the control on its form.
' Click, or Enter on the highlighted row, chooses one: the control gets the row's matching-column
' value and AutoCompleteItemSelected is raised with ItemArray = the row's values in column order.
Imports System.ComponentModel

Namespace Syncfusion.Windows.Forms.Tools
    Public Class AutoCompleteItemEventArgs
        Inherits EventArgs
        Public Sub New(itemArray As Object())
            Me.ItemArray = itemArray
        End Sub
        Public ReadOnly Property ItemArray As Object()
    End Class

    Public Delegate Sub AutoCompleteItemSelectedEventHandler(sender As Object, args As AutoCompleteItemEventArgs)

    ''' <summary>One column of the suggestion list (made by RefreshColumns from DataSource).</summary>
    Public Class AutoCompleteDataColumnInfo
        Public Sub New(columnName As String)
            Me.ColumnName = columnName
        End Sub
        Public ReadOnly Property ColumnName As String
        Public Property MatchingColumn As Boolean
    End Class

    Public Class AutoComplete
        Inherits Component
        Implements ISupportInitialize
        Private Const MaxShown = 100
        Private ReadOnly _attached As New HashSet(Of Control)
        Private _target As Control
        Private _list As ListView
        Private _busy As Boolean
        Private _mark As Integer

        Public Event AutoCompleteItemSelected As AutoCompleteItemSelectedEventHandler

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property DataSource As Object
        Public ReadOnly Property Columns As New List(Of AutoCompleteDataColumnInfo)
        Public Property ShowColumnHeader As Boolean
        Public Property HeaderFont As Font
        Public Property ItemFont As Font
        Public Property MetroColor As Color
        Public Property ParentForm As Form
        Public Property Style As AutoCompleteStyle
        Public Property ThemeName As String

        Private ReadOnly Property Table As DataTable
            Get
                Return TryCast(DataSource, DataTable)
            End Get
        End Property

        ''' <summary>Rebuilds Columns from the DataSource's columns, in their order.</summary>
        Public Sub RefreshColumns()
            Columns.Clear()
            If Table Is Nothing Then Return
            For Each c As DataColumn In Table.Columns
                Columns.Add(New AutoCompleteDataColumnInfo(c.ColumnName))
            Next
        End Sub

        ''' <summary>Attaches the list to ctl; every mode the forms use suggests the same way.</summary>
        Public Sub SetAutoComplete(ctl As Control, mode As AutoCompleteModes)
            _target = ctl
            If Not _attached.Add(ctl) Then Return
            AddHandler ctl.TextChanged, AddressOf TargetTextChanged
            AddHandler ctl.KeyDown, AddressOf TargetKeyDown
            AddHandler ctl.Leave, AddressOf FocusLeft
        End Sub

        Private Function MatchColumns(t As DataTable) As List(Of DataColumn)
            Dim cols = Columns.Where(Function(c) c.MatchingColumn AndAlso t.Columns.Contains(c.ColumnName)).
                Select(Function(c) t.Columns(c.ColumnName)).ToList()
            Return If(cols.Count > 0, cols, t.Columns.Cast(Of DataColumn)().ToList())
        End Function

        ''' <summary>The rows offered for this text.</summary>
        Public Function FindMatches(text As String) As List(Of DataRow)
            Dim t = Table, needle = If(text, "").Trim()
            If t Is Nothing OrElse needle = "" Then Return New List(Of DataRow)
            Dim cols = MatchColumns(t)
            Return t.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso
                cols.Any(Function(c) Convert.ToString(r(c)).IndexOf(needle, StringComparison.OrdinalIgnoreCase) >= 0)).ToList()
        End Function

        ''' <summary>Chooses a row: the attached control shows its matching-column value and
        ''' AutoCompleteItemSelected is raised with the row's values.</summary>
        Public Sub SelectItem(row As DataRow)
            If _list IsNot Nothing AndAlso _list.ContainsFocus AndAlso _target IsNot Nothing Then _target.Focus()
            HidePopup()
            If row Is Nothing Then Return
            If _target IsNot Nothing Then
                _busy = True
                _target.Text = Convert.ToString(row(MatchColumns(row.Table)(0)))
                Dim tb = TryCast(_target, TextBoxBase)
                If tb IsNot Nothing Then tb.SelectionStart = tb.TextLength
                _busy = False
            End If
            RaiseEvent AutoCompleteItemSelected(Me, New AutoCompleteItemEventArgs(row.ItemArray))
        End Sub

        Private Sub TargetTextChanged(sender As Object, e As EventArgs)
            If _busy Then Return
            _target = CType(sender, Control)
            ShowPopup(FindMatches(_target.Text))
        End Sub

        Private Sub ShowPopup(rows As List(Of DataRow))
            Dim host = If(ParentForm, _target.FindForm())
            If rows.Count = 0 OrElse host Is Nothing Then
                HidePopup()
                Return
            End If
            If _list Is Nothing Then
                _list = New ListView With {.View = View.Details, .FullRowSelect = True, .HideSelection = False,
                                           .MultiSelect = False, .GridLines = True, .Visible = False}
                AddHandler _list.MouseClick, AddressOf ListClicked
                AddHandler _list.KeyDown, AddressOf TargetKeyDown
                AddHandler _list.Leave, AddressOf FocusLeft
            End If
            If _list.Parent IsNot host Then host.Controls.Add(_list)
            Dim t = rows(0).Table
            Dim cols = t.Columns.Cast(Of DataColumn)().ToList()
            _list.BeginUpdate()
            _list.Items.Clear()
            _list.Columns.Clear()
            If ItemFont IsNot Nothing Then _list.Font = ItemFont
            _list.HeaderStyle = If(ShowColumnHeader, ColumnHeaderStyle.Nonclickable, ColumnHeaderStyle.None)
            For Each c In cols
                _list.Columns.Add(c.ColumnName, 120)
            Next
            For Each r In rows.Take(MaxShown)
                Dim it As New ListViewItem(Convert.ToString(r(cols(0)))) With {.Tag = r}
                For Each c In cols.Skip(1)
                    it.SubItems.Add(Convert.ToString(r(c)))
                Next
                _list.Items.Add(it)
            Next
            _list.EndUpdate()
            Mark(0)
            ' Under the control, or above it when the form has no room below; kept inside the form.
            Dim w = Math.Min(host.ClientSize.Width, Math.Max(_target.Width, _list.Columns.Cast(Of ColumnHeader)().Sum(Function(c) c.Width) + 24))
            Dim h = Math.Min(Math.Min(rows.Count, 8) * (_list.Font.Height + 5) + If(ShowColumnHeader, 30, 8), host.ClientSize.Height)
            Dim p = host.PointToClient(_target.PointToScreen(New Point(0, _target.Height)))
            If p.Y + h > host.ClientSize.Height Then p.Y = Math.Max(0, p.Y - _target.Height - h)
            _list.SetBounds(Math.Max(0, Math.Min(p.X, host.ClientSize.Width - w)), p.Y, w, h)
            _list.Visible = True
            _list.BringToFront()
        End Sub

        ' Highlights row i, the one Enter chooses (coloured by hand: the list has no focus).
        Private Sub Mark(i As Integer)
            _mark = i
            For Each it As ListViewItem In _list.Items
                Dim sel = it.Index = i
                it.BackColor = If(sel, SystemColors.Highlight, _list.BackColor)
                it.ForeColor = If(sel, SystemColors.HighlightText, _list.ForeColor)
            Next
            _list.EnsureVisible(i)
        End Sub

        Private Sub HidePopup()
            If _list IsNot Nothing Then _list.Visible = False
        End Sub

        Private Sub ListClicked(sender As Object, e As MouseEventArgs)
            Dim it = If(_list.GetItemAt(e.X, e.Y), _list.FocusedItem)
            If it IsNot Nothing Then SelectItem(CType(it.Tag, DataRow))
        End Sub

        Private Sub TargetKeyDown(sender As Object, e As KeyEventArgs)
            If _list Is Nothing OrElse Not _list.Visible OrElse _list.Items.Count = 0 Then Return
            Select Case e.KeyCode
                Case Keys.Down, Keys.Up
                    Mark(Math.Max(0, Math.Min(_list.Items.Count - 1, _mark + If(e.KeyCode = Keys.Down, 1, -1))))
                    e.Handled = True
                Case Keys.Enter
                    e.Handled = True
                    e.SuppressKeyPress = True
                    SelectItem(CType(_list.Items(_mark).Tag, DataRow))
                Case Keys.Escape
                    HidePopup()
                    e.Handled = True
            End Select
        End Sub

        ' Focus leaving the control or the list hides the list unless it went to the other one.
        Private Sub FocusLeft(sender As Object, e As EventArgs)
            Dim host = _list?.FindForm()
            If host Is Nothing OrElse Not host.IsHandleCreated Then
                HidePopup()
                Return
            End If
            host.BeginInvoke(New MethodInvoker(
                Sub()
                    If Not _list.ContainsFocus AndAlso (_target Is Nothing OrElse Not _target.ContainsFocus) Then HidePopup()
                End Sub))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _list IsNot Nothing Then _list.Dispose()
            MyBase.Dispose(disposing)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
