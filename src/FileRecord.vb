''' <summary>
''' Holds one file entry's data as public mutable fields with no logic: text details, sizes and
''' offset, state flags, tick-count times beside a Date, and retry limits.
''' </summary>
Public NotInheritable Class FileRecord
    Public Name As String
    Public Path As String
    Public Author As String
    Public Description As String
    Public Size As Long
    Public CompressedSize As Long
    Public IsReadOnly As Boolean
    Public Checksum As String
    Public Version As String
    Public CreatedTicks As Long
    Public ModifiedTicks As Long
    Public AccessedTicks As Long
    Public Category As String
    Public Offset As Long
    Public Timestamp As Date
    Public IsEnabled As Boolean
    Public IsHidden As Boolean
    Public IsArchived As Boolean
    Public IsCompressed As Boolean
    Public Comment As String
    Public Priority As Integer
    Public Tag As String
    Public IsLocked As Boolean
    ''' <summary>
    ''' Declared WithEvents, so events raised by the assigned converter can reach handlers in this
    ''' class that use Handles.
    ''' </summary>
    Friend WithEvents myConverter As ValueConverter
    Public Retries As Integer
    Public MaxRetries As Integer
    Public TimeoutTicks As Long
    Private update As StringPairCallback
    Private statusDone As Boolean
    Private Delegate Sub StringPairCallback(ByVal col2 As String, ByVal col3 As String)
End Class
