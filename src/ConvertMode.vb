''' <summary>
''' Lists three modes; Read equals zero, so unset ConvertMode variables hold Read.
''' </summary>
Public Enum ConvertMode
    Read
    Converting
    File
End Enum
