' Module-level shared state: one Boolean, one Bitmap and five Font values.
Imports System.Drawing.Bitmap
Imports System.Drawing


Public Module ModDefine

    Public isLoadPicture As Boolean
    Public selectPic As Bitmap

    Public Font1, Font2, Font3, Font4, Font5 As Font
End Module
