' Stand-in for the DevIL .NET wrapper (DevIL.DevIL.LoadBitmap / SaveBitmap), which no package
' registry serves. It hands the work on to the DevIL library itself (Debian's libIL.so.1) through
' P/Invoke, moving the pixels between DevIL and a System.Drawing.Bitmap as 32-bit BGRA.
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Namespace DevIL

    Public NotInheritable Class DevIL
        Private Const Library As String = "libIL.so.1"
        Private Const IL_IMAGE_WIDTH As Integer = &HDE4
        Private Const IL_IMAGE_HEIGHT As Integer = &HDE5
        Private Const IL_BGRA As Integer = &H80E1
        Private Const IL_UNSIGNED_BYTE As Integer = &H1401
        Private Const IL_ORIGIN_SET As Integer = &H600
        Private Const IL_ORIGIN_UPPER_LEFT As Integer = &H602
        Private Const IL_FILE_OVERWRITE As Integer = &H620

        <DllImport(Library)> Private Shared Sub ilInit()
        End Sub
        <DllImport(Library)> Private Shared Sub ilGenImages(count As Integer, ByRef image As Integer)
        End Sub
        <DllImport(Library)> Private Shared Sub ilBindImage(image As Integer)
        End Sub
        <DllImport(Library)> Private Shared Sub ilDeleteImages(count As Integer, ByRef image As Integer)
        End Sub
        <DllImport(Library)> Private Shared Function ilEnable(mode As Integer) As Byte
        End Function
        <DllImport(Library)> Private Shared Function ilOriginFunc(mode As Integer) As Byte
        End Function
        <DllImport(Library, CharSet:=CharSet.Ansi)> Private Shared Function ilLoadImage(fileName As String) As Byte
        End Function
        <DllImport(Library, CharSet:=CharSet.Ansi)> Private Shared Function ilSaveImage(fileName As String) As Byte
        End Function
        <DllImport(Library)> Private Shared Function ilConvertImage(format As Integer, type As Integer) As Byte
        End Function
        <DllImport(Library)> Private Shared Function ilGetInteger(mode As Integer) As Integer
        End Function
        <DllImport(Library)> Private Shared Function ilCopyPixels(x As Integer, y As Integer, z As Integer, width As Integer, height As Integer, depth As Integer, format As Integer, type As Integer, data As IntPtr) As Integer
        End Function
        <DllImport(Library)> Private Shared Function ilTexImage(width As Integer, height As Integer, depth As Integer, bytesPerPixel As Byte, format As Integer, type As Integer, data As IntPtr) As Byte
        End Function
        <DllImport(Library)> Private Shared Function ilGetError() As Integer
        End Function
        <DllImport(Library)> Private Shared Sub ilRegisterOrigin(origin As Integer)
        End Sub
        <DllImport(Library, CharSet:=CharSet.Ansi)> Private Shared Function ilTypeFromExt(fileName As String) As Integer
        End Function
        <DllImport(Library, CharSet:=CharSet.Ansi)> Private Shared Function ilSave(type As Integer, fileName As String) As Byte
        End Function

        Private Shared initialised As Boolean
        Private Shared ReadOnly gate As New Object

        ''' <summary>Makes one DevIL image, runs work on it and deletes it; DevIL is not thread-safe.</summary>
        Private Shared Function WithImage(Of T)(work As Func(Of T)) As T
            SyncLock gate
                If Not initialised Then
                    ilInit()
                    ilOriginFunc(IL_ORIGIN_UPPER_LEFT)
                    ilEnable(IL_ORIGIN_SET)
                    ilEnable(IL_FILE_OVERWRITE)
                    initialised = True
                End If
                Dim image As Integer
                ilGenImages(1, image)
                ilBindImage(image)
                Try
                    Return work()
                Finally
                    ilDeleteImages(1, image)
                End Try
            End SyncLock
        End Function

        ''' <summary>The program builds Windows paths; libIL opens the name as it is given.</summary>
        Private Shared Function NativePath(fileName As String) As String
            Return fileName.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function

        ''' <summary>Reads any image that DevIL reads into a Bitmap; throws when it cannot.</summary>
        Public Shared Function LoadBitmap(fileName As String) As Bitmap
            Return WithImage(Function()
                                 If ilLoadImage(NativePath(fileName)) = 0 OrElse ilConvertImage(IL_BGRA, IL_UNSIGNED_BYTE) = 0 Then
                                     Throw New IO.IOException("DevIL cannot read " & fileName & " (error 0x" & Hex(ilGetError()) & ")")
                                 End If
                                 Dim width As Integer = ilGetInteger(IL_IMAGE_WIDTH)
                                 Dim height As Integer = ilGetInteger(IL_IMAGE_HEIGHT)
                                 Dim result As New Bitmap(width, height, PixelFormat.Format32bppArgb)
                                 Dim data As BitmapData = result.LockBits(New Rectangle(0, 0, width, height), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb)
                                 Try
                                     ilCopyPixels(0, 0, 0, width, height, 1, IL_BGRA, IL_UNSIGNED_BYTE, data.Scan0)
                                 Finally
                                     result.UnlockBits(data)
                                 End Try
                                 Return result
                             End Function)
        End Function

        ''' <summary>Writes the bitmap in the format of the file name's extension; throws when DevIL cannot.</summary>
        Public Shared Sub SaveBitmap(fileName As String, bitmap As Bitmap)
            WithImage(Function()
                          Dim width As Integer = bitmap.Width
                          Dim height As Integer = bitmap.Height
                          Dim data As BitmapData = bitmap.LockBits(New Rectangle(0, 0, width, height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
                          Try
                              ilTexImage(width, height, 1, 4, IL_BGRA, IL_UNSIGNED_BYTE, data.Scan0)
                              ' The rows come top row first; a new DevIL image is taken as bottom row first.
                              ilRegisterOrigin(IL_ORIGIN_UPPER_LEFT)
                          Finally
                              bitmap.UnlockBits(data)
                          End Try
                          ' ilSaveImage knows .h and .raw; DevIL's extension table adds .pnm, which ilSaveImage refuses.
                          Dim target As String = NativePath(fileName)
                          Dim type As Integer = ilTypeFromExt(target)
                          If If(type = 0, ilSaveImage(target), ilSave(type, target)) = 0 Then
                              Throw New IO.IOException("DevIL cannot write " & fileName & " (error 0x" & Hex(ilGetError()) & ")")
                          End If
                          Return True
                      End Function)
        End Sub
    End Class

End Namespace
