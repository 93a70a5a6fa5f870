' Converts one sample image at startup, chosen by the first command-line argument, then exits. The
' argument picks a FreeImage input format and the file "0.<argument>" in the working directory.
' The loaded bitmap handle is written back out under the name "<argument>0" and then released
' before the process ends.
Imports TestFreeImage

Namespace My
    
    Partial Friend Class MyApplication
        
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim bmp As IntPtr
            Dim command As String = ""
            ' With no arguments the command stays empty and falls through to Case Else, so nothing
            ' is loaded.
            If e.CommandLine.Count > 0 Then command = e.CommandLine(0)
            
            Select Case command
                Case "raw"
                    bmp = FreeImage_Load(FREE_IMAGE_FORMAT.FIF_RAW, "0.raw", FREE_IMAGE_LOAD_OPTIONS.FILO_LOAD_DEFAULT)
                  
                    '// Save as TIFF.
                    FreeImage_Save(FREE_IMAGE_FORMAT.FIF_TIFF, bmp, "raw0", FREE_IMAGE_SAVE_OPTIONS.FISO_SAVE_DEFAULT)
                Case "psd"
                    bmp = FreeImage_Load(FREE_IMAGE_FORMAT.FIF_PSD, "0.psd", FREE_IMAGE_LOAD_OPTIONS.FILO_LOAD_DEFAULT)
                    FreeImage_Save(FREE_IMAGE_FORMAT.FIF_TIFF, bmp, "psd0", FREE_IMAGE_SAVE_OPTIONS.FISO_SAVE_DEFAULT)
                Case "iff"
                    bmp = FreeImage_Load(FREE_IMAGE_FORMAT.FIF_IFF, "0.iff", FREE_IMAGE_LOAD_OPTIONS.FILO_LOAD_DEFAULT)
                    ' Unlike the other cases, IFF input is written as PNG rather than TIFF.
                    FreeImage_Save(FREE_IMAGE_FORMAT.FIF_PNG, bmp, "iff0", FREE_IMAGE_SAVE_OPTIONS.FISO_SAVE_DEFAULT)
                Case "jpg2000"
                    bmp = FreeImage_Load(FREE_IMAGE_FORMAT.FIF_JP2, "0.jpg2000", FREE_IMAGE_LOAD_OPTIONS.FILO_LOAD_DEFAULT)
                    FreeImage_Save(FREE_IMAGE_FORMAT.FIF_TIFF, bmp, "jpg20000", FREE_IMAGE_SAVE_OPTIONS.FISO_SAVE_DEFAULT)
                Case "ras"
                    bmp = FreeImage_Load(FREE_IMAGE_FORMAT.FIF_RAS, "0.ras", FREE_IMAGE_LOAD_OPTIONS.FILO_LOAD_DEFAULT)
                    FreeImage_Save(FREE_IMAGE_FORMAT.FIF_TIFF, bmp, "ras0", FREE_IMAGE_SAVE_OPTIONS.FISO_SAVE_DEFAULT)
                Case "tga"
                    bmp = FreeImage_Load(FREE_IMAGE_FORMAT.FIF_TARGA, "0.tga", FREE_IMAGE_LOAD_OPTIONS.FILO_LOAD_DEFAULT)
                    FreeImage_Save(FREE_IMAGE_FORMAT.FIF_TIFF, bmp, "tga0", FREE_IMAGE_SAVE_OPTIONS.FISO_SAVE_DEFAULT)

                Case Else 
  
            End Select
            
            ' This single Unload releases the bitmap from whichever case ran. The End statement
            ' after it then terminates the process immediately, so normal startup never continues.
            FreeImage_Unload(bmp) 

            End
        End Sub

    End Class
End Namespace
