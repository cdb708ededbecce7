''' <summary>
''' Base of a model that is kept as a record of type TRecord; TSelf is the model itself.
''' </summary>
Public MustInherit Class RecordBase(Of TRecord, TSelf)
End Class
