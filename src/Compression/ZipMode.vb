Namespace Compression
''' <summary>
''' Explicit values keep each member's number fixed if members are added or reordered.
''' </summary>
Friend Enum ZipMode
#Disable Warning BC40000 ' Type or member is obsolete
    <Obsolete("Use `RawZip`.")> LegacyZip = 0
#Enable Warning BC40000 ' Type or member is obsolete
    Plain = 1
#Disable Warning BC40000 ' Type or member is obsolete
    <Obsolete("Use `RawZipAndAes`.")> LegacyZipAndAes = 2
#Enable Warning BC40000 ' Type or member is obsolete
    ZipAndAes = 3
    RawZip = 4
    RawZipAndAes = 5
End Enum
End Namespace
