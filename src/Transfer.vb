''' <summary>
''' Declares internal transfer contracts: a source of IBaseService, an abort hook, and generic
''' delegates converting strings to and from values.
''' </summary>
Friend Interface ITransfer
    Function GetService() As IBaseService
End Interface

Friend Interface ICanAbort
    Sub Abort()
End Interface

Friend Interface IBaseService
    Function ProvidesSource() As Boolean
    Function Send() As Object
    Sub SetSource()

End Interface

Friend Interface IValueConversion
    Delegate Function ParseValue(Of T)(value As String) As T
    Delegate Function FormatValue(Of T)(value As T) As String
End Interface
