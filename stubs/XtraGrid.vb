' Stand-in for DevExpress XtraGrid (not served by any registry here): only the members this library calls, built on System.Windows.Forms.

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' A DataGridView showing the bound list in the main view's visible columns, with an optional
    ''' navigator strip at the bottom.
    ''' </summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly table As New Table With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False}
        Private m_DataSource As Object
        Private m_MainView As BaseView
        Private initializing As Boolean

        Public Sub New()
            EmbeddedNavigator = New GridControlNavigator(Me) With {.Visible = False}
            ' The navigator is added last so that it is docked first, below the table.
            Controls.Add(table)
            Controls.Add(EmbeddedNavigator)
        End Sub

        Public ReadOnly Property EmbeddedNavigator As GridControlNavigator
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        Public Property UseEmbeddedNavigator As Boolean
            Get
                Return EmbeddedNavigator.Visible
            End Get
            Set(value As Boolean)
                EmbeddedNavigator.Visible = value
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return m_DataSource
            End Get
            Set(value As Object)
                m_DataSource = value
                RefreshView()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return m_MainView
            End Get
            Set(value As BaseView)
                m_MainView = value
                If value IsNot Nothing AndAlso value.GridControl Is Nothing Then value.GridControl = Me
                RefreshView()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            RefreshView()
        End Sub

        ''' <summary>Rebuilds the table's columns from the main view and binds it again.</summary>
        Friend Sub RefreshView()
            If initializing Then Return
            table.DataSource = Nothing
            table.Columns.Clear()
            Dim view = TryCast(m_MainView, GridView)
            If view IsNot Nothing Then
                For Each column In view.VisibleColumns()
                    table.Columns.Add(New DataGridViewTextBoxColumn With {
                        .Name = column.Name, .HeaderText = column.Caption, .DataPropertyName = column.FieldName})
                Next
                ' DataGridView only offers its new row at the bottom.
                table.AllowUserToAddRows = view.OptionsView.NewItemRowPosition <> NewItemRowPosition.None
            End If
            table.DataSource = m_DataSource
        End Sub

        ''' <summary>Adds a new item to the bound list.</summary>
        Friend Sub AppendRow()
            If m_DataSource Is Nothing OrElse table.BindingContext Is Nothing Then Return
            TryCast(table.BindingContext(m_DataSource), CurrencyManager)?.AddNew()
        End Sub

        ''' <summary>
        ''' Writes the visible columns' captions and then one row per item of the bound list, each
        ''' cell the item's value as text, to a new workbook saved as fileName.
        ''' </summary>
        Public Sub ExportToXlsx(fileName As String)
            table.EndEdit()
            Dim view = TryCast(m_MainView, GridView)
            Dim columns = If(view Is Nothing, New List(Of GridColumn), view.VisibleColumns())
            Dim items = TryCast(ListBindingHelper.GetList(m_DataSource), IEnumerable)
            Dim itemProperties = ListBindingHelper.GetListItemProperties(m_DataSource)
            Using book As New XLWorkbook()
                Dim sheet = book.Worksheets.Add("Sheet1")
                For c = 0 To columns.Count - 1
                    sheet.Cell(1, c + 1).Value = columns(c).Caption
                Next
                Dim row = 2
                If items IsNot Nothing Then
                    For Each item In items
                        For c = 0 To columns.Count - 1
                            Dim itemProperty = itemProperties.Find(columns(c).FieldName, True)
                            Dim value = itemProperty?.GetValue(item)
                            If value IsNot Nothing Then sheet.Cell(row, c + 1).Value = value.ToString()
                        Next
                        row += 1
                    Next
                End If
                book.SaveAs(fileName)
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' A DataGridView whose new row adds an item to the bound list only once a value is entered in
    ''' one of its cells. Mono's DataGridView adds one as soon as its new row becomes current.
    ''' </summary>
    Friend Class Table
        Inherits DataGridView

        Private enteredValue As Object

        Private ReadOnly Property Manager As CurrencyManager
            Get
                Return DirectCast(BindingContext(DataSource, DataMember), CurrencyManager)
            End Get
        End Property

        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
        End Sub

        ''' <summary>
        ''' Mono moves the list's position to the row that becomes current, and back to the last item
        ''' when that is the new row; the position goes there first, so the new row stays current.
        ''' </summary>
        Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
            If rowIndex > 0 AndAlso rowIndex = NewRowIndex Then Manager.Position = rowIndex - 1
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function

        Protected Overrides Sub OnCellValidating(e As DataGridViewCellValidatingEventArgs)
            enteredValue = If(e.RowIndex = NewRowIndex, e.FormattedValue, Nothing)
            MyBase.OnCellValidating(e)
        End Sub

        ''' <summary>
        ''' An edit of the new row that entered a value adds the item and moves to its row. Mono keeps
        ''' a new row edited without a value as a row of its own; the rows are bound again once the
        ''' edit has ended.
        ''' </summary>
        Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            If e.RowIndex <> NewRowIndex Then Return
            If String.IsNullOrEmpty(TryCast(enteredValue, String)) Then
                BeginInvoke(New MethodInvoker(AddressOf Manager.Refresh))
            Else
                Manager.AddNew()
                CurrentCell = Rows(Manager.Position).Cells(e.ColumnIndex)
                CurrentCell.Value = enteredValue
                Manager.EndCurrentEdit()
            End If
        End Sub
    End Class

    ''' <summary>The grid's navigator strip: the Append button and any custom buttons.</summary>
    Public Class GridControlNavigator
        Inherits FlowLayoutPanel

        ''' <summary>Captions by image index; 6 is the Append button's "+".</summary>
        Friend Shared ReadOnly Glyphs As String() = {"|<", "<<", "<", ">", ">>", ">|", "+", "-"}

        Friend Sub New(grid As GridControl)
            Dock = DockStyle.Bottom
            Height = 28
            Buttons = New DevExpress.XtraEditors.NavigatorButtons(Me, AddressOf grid.AppendRow)
        End Sub

        Public ReadOnly Property Buttons As DevExpress.XtraEditors.NavigatorButtons
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>A navigator button, shown as a small Button in the navigator strip.</summary>
    Public MustInherit Class NavigatorButtonBase
        Friend ReadOnly ScreenButton As New Button With {.Size = New Size(30, 22), .TabStop = False}
        Private m_Visible As Boolean = True

        Public Property Visible As Boolean
            Get
                Return m_Visible
            End Get
            Set(value As Boolean)
                m_Visible = value
                ScreenButton.Visible = value
            End Set
        End Property
    End Class

    Public Class NavigatorButton
        Inherits NavigatorButtonBase

        Friend Sub New(caption As String, action As Action)
            ScreenButton.Text = caption
            AddHandler ScreenButton.Click, Sub() action()
        End Sub
    End Class

    ''' <summary>A custom navigator button: its caption follows ImageIndex, its place Index, and a click runs the bound command.</summary>
    Public Class NavigatorCustomButton
        Inherits NavigatorButtonBase

        Private m_ImageIndex As Integer = -1
        Private m_Index As Integer = -1
        Private command As ICommand
        Private commandParameter As Object

        Friend Sub New()
            AddHandler ScreenButton.Click, Sub()
                                               If command IsNot Nothing AndAlso command.CanExecute(commandParameter) Then command.Execute(commandParameter)
                                           End Sub
        End Sub

        Public Property ImageIndex As Integer
            Get
                Return m_ImageIndex
            End Get
            Set(value As Integer)
                m_ImageIndex = value
                Dim glyphs = DevExpress.XtraGrid.GridControlNavigator.Glyphs
                ScreenButton.Text = If(value >= 0 AndAlso value < glyphs.Length, glyphs(value), String.Empty)
            End Set
        End Property

        Public Property Index As Integer
            Get
                Return m_Index
            End Get
            Set(value As Integer)
                m_Index = value
                Dim strip = ScreenButton.Parent
                If strip IsNot Nothing AndAlso value >= 0 Then strip.Controls.SetChildIndex(ScreenButton, Math.Min(value, strip.Controls.Count - 1))
            End Set
        End Property

        Public Sub BindCommand(command As ICommand, Optional parameter As Object = Nothing)
            Me.command = command
            commandParameter = parameter
        End Sub
    End Class

    Public Class NavigatorButtons
        Friend Sub New(strip As Control, append As Action)
            Me.Append = New NavigatorButton(DevExpress.XtraGrid.GridControlNavigator.Glyphs(6), append)
            strip.Controls.Add(Me.Append.ScreenButton)
            CustomButtons = New NavigatorCustomButtons(strip)
        End Sub

        Public ReadOnly Property Append As NavigatorButton
        Public ReadOnly Property CustomButtons As NavigatorCustomButtons
    End Class

    Public Class NavigatorCustomButtons
        Inherits ReadOnlyCollection(Of NavigatorCustomButton)

        Private ReadOnly strip As Control

        Friend Sub New(strip As Control)
            MyBase.New(New List(Of NavigatorCustomButton))
            Me.strip = strip
        End Sub

        Public Function Add() As NavigatorCustomButton
            Dim button As New NavigatorCustomButton()
            Items.Add(button)
            strip.Controls.Add(button.ScreenButton)
            Return button
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A view of the grid; the grid reads its settings when its initialisation ends.</summary>
    Public MustInherit Class BaseView
        Implements ISupportInitialize

        Public Property Name As String
        Public Property GridControl As GridControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Class GridView
        Inherits BaseView

        Public ReadOnly Property Columns As New GridColumnCollection
        Public ReadOnly Property OptionsView As New GridOptionsView

        ''' <summary>Columns with Visible set, in VisibleIndex order.</summary>
        Friend Function VisibleColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function
    End Class

    Public Class GridOptionsView
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property ShowAutoFilterRow As Boolean
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Public Property Name As String
        Public Property ColumnEdit As RepositoryItem
        Public Property Caption As String
        Public Property FieldName As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)
    End Class

End Namespace
