' Stand-in for DevExpress XtraEditors (not served by any registry here): only the members this library calls, built on System.Windows.Forms.

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

    ''' <summary>
    ''' An editor: a container around one real Windows Forms input control. Text, TextChanged and
    ''' focus belong to that inner control, so typing into it changes Text and data bindings on
    ''' Text work both ways.
    ''' </summary>
    Public MustInherit Class BaseEdit
        Inherits Control

        Protected ReadOnly Editor As Control

        Protected Sub New(editor As Control, properties As RepositoryItem)
            Me.Editor = editor
            Me.Properties = properties
            SetStyle(ControlStyles.Selectable, False)
            editor.Dock = DockStyle.Fill
            Controls.Add(editor)
            AddHandler editor.TextChanged, Sub(sender, e) OnTextChanged(e)
            Size = New Size(100, 20)
        End Sub

        Public ReadOnly Property Properties As RepositoryItem

        Public Property StyleController As Object

        Public Overrides Property Text As String
            Get
                Return If(Editor Is Nothing, MyBase.Text, Editor.Text)
            End Get
            Set(value As String)
                If Editor Is Nothing Then MyBase.Text = value Else Editor.Text = value
            End Set
        End Property

        ''' <summary>The edited value; for a text editor, its text.</summary>
        Public Overridable Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, String.Empty, value.ToString())
            End Set
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Editor.Focus()
        End Sub
    End Class

    ''' <summary>A text editor; while it is empty it shows Properties.NullValuePrompt in grey.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Private ReadOnly promptLabel As New Label With {
            .AutoSize = True, .Location = New Point(2, 3), .Visible = False,
            .ForeColor = SystemColors.GrayText, .BackColor = SystemColors.Window}

        Public Sub New()
            Me.New(New TextBox(), New RepositoryItemTextEdit())
        End Sub

        Protected Sub New(editor As Control, properties As RepositoryItemTextEdit)
            MyBase.New(editor, properties)
            Controls.Add(promptLabel)
            promptLabel.BringToFront()
            AddHandler promptLabel.Click, Sub() editor.Focus()
            AddHandler editor.GotFocus, AddressOf UpdatePrompt
            AddHandler editor.LostFocus, AddressOf UpdatePrompt
            AddHandler properties.PromptChanged, AddressOf UpdatePrompt
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            UpdatePrompt(Me, e)
        End Sub

        Private Sub UpdatePrompt(sender As Object, e As EventArgs)
            If promptLabel Is Nothing Then Return
            Dim prompt = Properties.NullValuePrompt
            promptLabel.Text = prompt
            promptLabel.Visible = Not String.IsNullOrEmpty(prompt) AndAlso String.IsNullOrEmpty(Text) AndAlso
                (Properties.ShowNullValuePromptWhenFocused OrElse Not Editor.Focused)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New(New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical},
                       New RepositoryItemTextEdit())
            ' Mono shrinks a multiline TextBox to one line when it creates its handle; laying out
            ' again makes it fill the editor.
            AddHandler Editor.SizeChanged, Sub()
                                               If Editor.Height <> ClientSize.Height Then PerformLayout()
                                           End Sub
        End Sub
    End Class

    ''' <summary>A text editor with one push button per Properties.Buttons entry on its right.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly buttonControls As New List(Of Button)

        Public Event ButtonClick(sender As Object, e As ButtonPressedEventArgs)

        Public Sub New()
            MyBase.New(New TextBox(), New RepositoryItemButtonEdit())
            AddHandler Properties.Buttons.Changed, AddressOf RebuildButtons
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Private Sub RebuildButtons(sender As Object, e As EventArgs)
            For Each buttonControl In buttonControls
                Controls.Remove(buttonControl)
                buttonControl.Dispose()
            Next
            buttonControls.Clear()
            ' Docking runs from the last control added, so the first button ends up leftmost.
            For Each editorButton In Properties.Buttons
                Dim pressed = editorButton
                Dim buttonControl As New Button With {
                    .Text = If(pressed.Kind = ButtonPredefines.Combo, "v", "..."),
                    .Dock = DockStyle.Right, .Width = 24, .TabStop = False, .Font = New Font(Font.FontFamily, 6.75F)}
                AddHandler buttonControl.Click, Sub() RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(pressed))
                buttonControls.Add(buttonControl)
                Controls.Add(buttonControl)
            Next
        End Sub
    End Class

    ''' <summary>An editable drop-down list on a real ComboBox; its items are Properties.Items.</summary>
    Public Class ComboBoxEdit
        Inherits TextEdit

        Private ReadOnly combo As ComboBox

        Public Sub New()
            MyBase.New(New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDown}, New RepositoryItemComboBox())
            combo = DirectCast(Editor, ComboBox)
            Properties.Items.Attach(combo.Items)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        ''' <summary>The chosen item itself (e.g. a boxed enum value), or Nothing.</summary>
        Public Property SelectedItem As Object
            Get
                Return combo.SelectedItem
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        ''' <summary>Setting Nothing clears selection and text; setting an item selects it; any other value becomes the text.</summary>
        Public Overrides Property EditValue As Object
            Get
                Return If(combo.SelectedIndex >= 0, combo.SelectedItem, combo.Text)
            End Get
            Set(value As Object)
                Dim index = If(value Is Nothing, -1, combo.Items.IndexOf(value))
                If index < 0 Then combo.Text = If(value Is Nothing, String.Empty, value.ToString())
                ' Setting the text selects an item equal to it, such as an empty item, so the
                ' selection is set after the text.
                If index >= 0 OrElse value Is Nothing Then combo.SelectedIndex = index
            End Set
        End Property

        ''' <summary>Setting it shows the given text in the editor.</summary>
        Public Property SelectedText As String
            Get
                Return combo.SelectedText
            End Get
            Set(value As String)
                combo.Text = value
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button

        Private command As ICommand
        Private commandParameter As Object

        Public Property StyleController As Object

        ''' <summary>
        ''' A click runs the command with the parameter. The third argument is accepted for the
        ''' callers' three-argument form and not used.
        ''' </summary>
        Public Sub BindCommand(command As ICommand, Optional parameter As Object = Nothing, Optional unused As Object = Nothing)
            Me.command = command
            commandParameter = parameter
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If command IsNot Nothing AndAlso command.CanExecute(commandParameter) Then command.Execute(commandParameter)
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Two panels with a movable splitter. Horizontal = True puts them side by side, False puts
    ''' Panel1 above Panel2. SplitterPosition is Panel1's size; it is applied as soon as the control
    ''' is large enough for it (clamped) and kept when the control is resized.
    ''' </summary>
    Public Class SplitContainerControl
        Inherits SplitContainer
        Implements ISupportInitialize

        Private position As Integer = -1
        Private applying As Boolean

        Public Sub New()
            FixedPanel = FixedPanel.Panel1
        End Sub

        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
                ApplyPosition()
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return If(position < 0, SplitterDistance, position)
            End Get
            Set(value As Integer)
                position = value
                ApplyPosition()
            End Set
        End Property

        ' Applied at once, even while the designer initialises: the panels must have their final
        ' size before the designer places anchored controls in them.
        Private Sub ApplyPosition()
            If position < 0 OrElse applying Then Return
            Dim total = If(Orientation = Orientation.Vertical, Width, Height)
            Dim largest = total - Panel2MinSize - SplitterWidth
            If largest < Panel1MinSize Then Return
            Dim distance = Math.Max(Panel1MinSize, Math.Min(position, largest))
            If distance = SplitterDistance Then Return
            applying = True
            Try
                SplitterDistance = distance
            Finally
                applying = False
            End Try
        End Sub

        ' Splitter moves made by the base class while resizing or laying out are not the user's.
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            applying = True
            Try
                MyBase.OnSizeChanged(e)
                ' Mono resizes the panels only when it lays out, which the designer has suspended;
                ' setting the splitter width makes it resize them now.
                SplitterWidth = SplitterWidth
            Finally
                applying = False
            End Try
            ApplyPosition()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            applying = True
            Try
                MyBase.OnLayout(e)
            Finally
                applying = False
            End Try
            ApplyPosition()
        End Sub

        Private Sub RememberUserMove(sender As Object, e As SplitterEventArgs) Handles Me.SplitterMoved
            If Not applying Then position = SplitterDistance
        End Sub

        Private Sub BeginInitialization() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInitialization() Implements ISupportInitialize.EndInit
            ApplyPosition()
        End Sub
    End Class

    ''' <summary>Common part of the file dialogs: a component around the Windows Forms dialog.</summary>
    Public MustInherit Class XtraFileDialogBase
        Inherits Component

        Protected ReadOnly Dialog As FileDialog

        Protected Sub New(dialog As FileDialog, container As IContainer)
            Me.Dialog = dialog
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property FileName As String
            Get
                Return Dialog.FileName
            End Get
            Set(value As String)
                Dialog.FileName = value
            End Set
        End Property

        Public Property Filter As String
            Get
                Return Dialog.Filter
            End Get
            Set(value As String)
                Dialog.Filter = value
            End Set
        End Property

        Public Property Title As String
            Get
                Return Dialog.Title
            End Get
            Set(value As String)
                Dialog.Title = value
            End Set
        End Property

        Public Property InitialDirectory As String
            Get
                Return Dialog.InitialDirectory
            End Get
            Set(value As String)
                Dialog.InitialDirectory = value
            End Set
        End Property

        Public Property UseParentFormIcon As Boolean

        Public Function ShowDialog() As DialogResult
            Return Dialog.ShowDialog()
        End Function

        Public Function ShowDialog(owner As IWin32Window) As DialogResult
            Return Dialog.ShowDialog(owner)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Dialog.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class XtraOpenFileDialog
        Inherits XtraFileDialogBase

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(New OpenFileDialog(), container)
        End Sub

        Public Property CheckFileExists As Boolean
            Get
                Return Dialog.CheckFileExists
            End Get
            Set(value As Boolean)
                Dialog.CheckFileExists = value
            End Set
        End Property
    End Class

    Public Class XtraSaveFileDialog
        Inherits XtraFileDialogBase

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(New SaveFileDialog(), container)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Ellipsis
        Combo
    End Enum

    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Property Kind As ButtonPredefines
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)

        Friend Event Changed As EventHandler

        Public Sub AddRange(buttons As EditorButton())
            For Each button In buttons
                Add(button)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

    End Class

    ''' <summary>Items of a combo box; once attached to a ComboBox's item list, changes go to it as well.</summary>
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)

        Private target As IList

        ''' <summary>Adds every element of any collection, e.g. an array of boxed enum values.</summary>
        Public Sub AddRange(items As ICollection)
            For Each element In items
                Add(element)
            Next
        End Sub

        Friend Sub Attach(list As IList)
            target = list
            For Each element In Me
                list.Add(element)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            target?.Insert(index, item)
        End Sub

    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Editor settings, either of one editor or shared by a grid column.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Public Property Name As String
        Public Property AutoHeight As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private m_NullValuePrompt As String
        Private m_ShowNullValuePromptWhenFocused As Boolean

        Friend Event PromptChanged As EventHandler

        ''' <summary>Grey text shown while the editor is empty.</summary>
        Public Property NullValuePrompt As String
            Get
                Return m_NullValuePrompt
            End Get
            Set(value As String)
                m_NullValuePrompt = value
                RaiseEvent PromptChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ShowNullValuePromptWhenFocused As Boolean
            Get
                Return m_ShowNullValuePromptWhenFocused
            End Get
            Set(value As Boolean)
                m_ShowNullValuePromptWhenFocused = value
                RaiseEvent PromptChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property NullValuePromptShowForEmptyValue As Boolean
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New EditorButtonCollection
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property Items As New ComboBoxItemCollection
    End Class

End Namespace
