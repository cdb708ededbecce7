' Holds one contact value with its kind and caption and gives it value equality, so entries can be
' compared or used as hash keys. The file-wide text comparison makes Value match without regard to
' case in both Equals and the hash code.
Option Compare Text

<System.Runtime.InteropServices.ComVisible(False)>
Public NotInheritable Class ContactEntry : Implements IEquatable(Of ContactEntry)

    Public Property Value As String
    Public Property Type As ContactType
    Public Property Caption As eCaption

    Public Enum eCaption As Byte
        unknown = 0
        Central = 1
        Direct = 2
        [Private] = 3
        Mobile = 4
        Invoice = 5
    End Enum

    Public Enum ContactType As Byte
        Tel = 0
        Fax = 2
        Mail = 3
        URL = 4
    End Enum

    Public Overloads Function Equals(other As ContactEntry) As Boolean Implements IEquatable(Of ContactEntry).Equals
        If other Is Nothing = False Then
            ' Option Compare Text makes the Value test case-insensitive, and VB string equality
            ' treats an unset Value as empty, so Nothing equals "".
            Return Value = other.Value And
                Type = other.Type And
                Caption = other.Caption
        End If

        Return False
    End Function

    Public Overrides Function Equals(obj As Object) As Boolean
        If obj Is Nothing Then Return False

        ' TryCast gives Nothing for any object that isn't a ContactEntry, so such objects compare
        ' unequal.
        Dim other As ContactEntry = TryCast(obj, ContactEntry)

        If other Is Nothing = False Then Return Equals(other)

        Return False
    End Function

    ''' <summary>
    ''' Hashes Value as Option Compare Text compares it, so equal entries get one hash code; an
    ''' unset Value counts as empty, as it does in Equals.
    ''' </summary>
    Public Overrides Function GetHashCode() As Integer
        Dim textCompare = CompareOptions.IgnoreCase Or CompareOptions.IgnoreKanaType Or CompareOptions.IgnoreWidth
        Return CultureInfo.CurrentCulture.CompareInfo.GetHashCode(If(Value, String.Empty), textCompare) + Type.GetHashCode + Caption.GetHashCode
    End Function

End Class
