' Lists selectable text encodings as numbered values, with Default as zero.
Namespace Common.UDP
Public Enum EncodingType
   [Default] = 0
   ASCII = 1
   Unicode = 2
   UTF7 = 3
   UTF8 = 4
End Enum
End Namespace
