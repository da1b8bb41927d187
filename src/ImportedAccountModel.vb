''' <summary>
''' Auto-properties without validation; unset strings stay Nothing.
''' </summary>
Public Class ImportedAccountModel
    Public Property FullName As String
    Public Property PhoneNumber As String
    Public Property Account As String
    ''' <summary>
    ''' Defaults to False, so new instances start unselected.
    ''' </summary>
    Public Property IsSelected As Boolean
End Class
