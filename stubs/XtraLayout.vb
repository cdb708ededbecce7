' Stand-in for DevExpress XtraLayout (not served by any registry here): only the members this library calls, built on System.Windows.Forms.

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

End Namespace

Namespace DevExpress.XtraLayout.Utils

    Public Enum LayoutMode
        Regular
        Table
    End Enum

End Namespace

Namespace DevExpress.XtraLayout

    Public Enum TextAlignModeItem
        UseParentOptions
        CustomSize
        AutoSize
    End Enum

    Public Enum TextAlignModeGroup
        AlignLocal
        AutoSize
    End Enum

    ''' <summary>
    ''' Hosts editors whose Location and Size the designer has already set. When initialisation
    ''' ends it shows, for every item under Root with a visible text and a control, the item's text
    ''' as a label ending just left of that control.
    ''' </summary>
    Public Class LayoutControl
        Inherits Control
        Implements ISupportInitialize

        Private labelsBuilt As Boolean

        Public Property Root As LayoutControlGroup
        Public ReadOnly Property OptionsCustomizationForm As New CustomizationFormOptions

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            BuildLabels()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            BuildLabels()
        End Sub

        ''' <summary>
        ''' DevExpress's LayoutControl sizes and places its controls from the layout items and draws
        ''' their text itself. This stub never moves a control and applies none of the table, group
        ''' or text-align settings. It only adds, once, a Label that ends TextToControlDistance
        ''' pixels left of each item's control, and only for controls already parented to it. The
        ''' labels are built from whichever of EndInit or OnCreateControl first runs with Root set.
        ''' </summary>
        Private Sub BuildLabels()
            If labelsBuilt OrElse Root Is Nothing Then Return
            labelsBuilt = True
            AddLabels(Root)
        End Sub

        Private Sub AddLabels(group As LayoutControlGroup)
            For Each item In group.Items
                If TypeOf item Is LayoutControlGroup Then
                    AddLabels(DirectCast(item, LayoutControlGroup))
                    Continue For
                End If
                Dim controlItem = TryCast(item, LayoutControlItem)
                If controlItem Is Nothing OrElse Not controlItem.TextVisible OrElse String.IsNullOrEmpty(controlItem.Text) Then Continue For
                Dim target = controlItem.Control
                If target Is Nothing OrElse target.Parent IsNot Me Then Continue For
                Dim width = If(controlItem.TextSize.Width > 0, controlItem.TextSize.Width, TextRenderer.MeasureText(controlItem.Text, Font).Width)
                Controls.Add(New Label With {
                    .Text = controlItem.Text, .AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft,
                    .Bounds = New Rectangle(target.Left - width - controlItem.TextToControlDistance, target.Top, width, target.Height)})
            Next
        End Sub
    End Class

    Public Class CustomizationFormOptions
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    Public MustInherit Class BaseLayoutItem
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String
        Public Property TextVisible As Boolean = True
        Public Property TextSize As Size
        Public Property Location As Point
        Public Property Size As Size
        Public Property CustomizationFormText As String
        Public ReadOnly Property OptionsTableLayoutItem As New TableLayoutItemOptions

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TableLayoutItemOptions
        Public Property RowIndex As Integer
        Public Property ColumnIndex As Integer
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Public Property Control As Control
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeItem
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem

        Public Property AllowHotTrack As Boolean = True
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Public ReadOnly Property Items As New List(Of BaseLayoutItem)
        Public Property LayoutMode As Utils.LayoutMode
        Public ReadOnly Property OptionsTableLayoutGroup As New TableLayoutGroupOptions
        Public ReadOnly Property OptionsItemText As New GroupItemTextOptions
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    Public Class TableLayoutGroupOptions
        Public ReadOnly Property ColumnDefinitions As New List(Of ColumnDefinition)
        Public ReadOnly Property RowDefinitions As New List(Of RowDefinition)
    End Class

    Public Class GroupItemTextOptions
        Public Property TextAlignMode As TextAlignModeGroup
    End Class

    Public Class ColumnDefinition
        Public Property Width As Double
        Public Property SizeType As SizeType
    End Class

    Public Class RowDefinition
        Public Property Height As Double
        Public Property SizeType As SizeType
    End Class

End Namespace
