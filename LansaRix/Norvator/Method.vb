' Lists request kinds numbered from 1, so Get is 2 and Upload is 6.
Namespace Norvator
Public Enum Method
    Post = 1
    [Get]
    Head
    MultiPart
    Put
    Upload
End Enum
End Namespace
