''' <summary>
''' The parts of the FreeImage library that the conversion test calls, at the values of
''' FreeImage.h. App.config maps the library name to the shared library of the machine.
''' </summary>
Public Module TestFreeImage

    Public Enum FREE_IMAGE_FORMAT
        FIF_IFF = 5
        FIF_PNG = 13
        FIF_RAS = 16
        FIF_TARGA = 17
        FIF_TIFF = 18
        FIF_PSD = 20
        FIF_JP2 = 31
        FIF_RAW = 34
    End Enum

    Public Enum FREE_IMAGE_LOAD_OPTIONS
        FILO_LOAD_DEFAULT = 0
    End Enum

    Public Enum FREE_IMAGE_SAVE_OPTIONS
        FISO_SAVE_DEFAULT = 0
    End Enum

    Public Declare Ansi Function FreeImage_Load Lib "FreeImage" (ByVal fif As FREE_IMAGE_FORMAT, ByVal filename As String, ByVal flags As FREE_IMAGE_LOAD_OPTIONS) As IntPtr

    Public Declare Ansi Function FreeImage_Save Lib "FreeImage" (ByVal fif As FREE_IMAGE_FORMAT, ByVal dib As IntPtr, ByVal filename As String, ByVal flags As FREE_IMAGE_SAVE_OPTIONS) As Boolean

    Public Declare Sub FreeImage_Unload Lib "FreeImage" (ByVal dib As IntPtr)

End Module
