' Lists text encodings as fixed integer codes, with Default as zero.
Namespace Common.UDP

    Public Enum EncodingType As Integer
        [Default] = 0
        ASCII = 1
        Unicode = 2
        UTF7 = 3
        UTF8 = 4
    End Enum
End Namespace
