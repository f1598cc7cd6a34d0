' Stand-in for DevExpress WinForms: enums and settings objects of DevExpress.Utils.
Namespace Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        None
        Numeric
    End Enum

    Public Class FormatSettings
        Public Property FormatType As FormatType
    End Class

    Public Class LookAndFeelSettings
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean
    End Class
End Namespace

Namespace Utils.Drawing
    Public Enum ImageLayoutMode
        ZoomInside
        MiddleCenter
    End Enum
End Namespace
