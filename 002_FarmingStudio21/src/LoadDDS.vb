' Decodes an image file through the Windows Imaging Component (WIC) and shows its first frame in a
' WinForms picture box. The native functions are called as flat exported proxy functions, each
' taking the interface pointer as its first argument, in a fixed chain: factory, decoder, frame,
' converter to 32bpp BGRA, cached bitmap, lock, data pointer. Each step runs only if the previous
' one returned S_OK, and each pointer obtained is released as the nesting unwinds. The private
' structure and enums mirror the native WIC types that these functions take.
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Public Class LoadDDS
    Private Const S_OK = 0
    ''' <summary>
    ''' Passed as the SDK version when creating the imaging factory.
    ''' </summary>
    Private Const WINCODEC_SDK_VERSION2 = &H237

    <DllImport("windowscodecs.dll", EntryPoint:="WICCreateImagingFactory_Proxy")>
    Private Shared Function CreateImagingFactory(<[In]> ByVal SDKVersion As Integer, <Out> ByRef ppIImagingFactory As IntPtr) As Integer
    End Function
    <DllImport("windowscodecs.dll", EntryPoint:="IWICImagingFactory_CreateDecoderFromFilename_Proxy")>
    Private Shared Function CreateDecoderFromFilename(<[In]> ByVal pFactory As IntPtr, <[In], MarshalAs(UnmanagedType.LPWStr)> ByVal wzFilename As String,
                                                        <[In]> ByVal pguidVendor As IntPtr, <[In]> ByVal dwDesiredAccess As WICAccessOption,
                                                        <[In]> ByVal metadataOptions As WICDecodeOptions, <Out> ByRef ppIDecoder As IntPtr) As Integer
    End Function
    <DllImport("windowscodecs.dll", EntryPoint:="IWICBitmapDecoder_GetFrameCount_Proxy")>
    Private Shared Function GetFrameCount(<[In]> ByVal pIWICDecoder As IntPtr, <Out> ByRef pCount As Integer) As Integer
    End Function
    <DllImport("windowscodecs.dll", EntryPoint:="IWICBitmapDecoder_GetFrame_Proxy")>
    Private Shared Function GetFrame(<[In]> ByVal pIWICDecoder As IntPtr, <[In]> ByVal index As Integer,
                                       <Out> ByRef ppIBitmapFrame As IntPtr) As Integer
    End Function
    <DllImport("windowscodecs.dll", EntryPoint:="IWICBitmapSource_GetSize_Proxy")>
    Private Shared Function GetSize(<[In]> ByVal pIWICBitmapSource As IntPtr, <Out> ByRef puiWidth As Integer, <Out> ByRef puiHeight As Integer) As Integer
    End Function
    <DllImport("windowscodecs.dll", EntryPoint:="IWICBitmap_Lock_Proxy")>
    Private Shared Function WicLockBits(<[In]> ByVal pIBitmap As IntPtr, <[In]> ByRef prcLock As WICRect,
                                          <[In]> ByVal lockFlags As WICBitmapLockFlags, <Out> ByRef ppILock As IntPtr) As Integer
    End Function
    <DllImport("windowscodecs.dll", EntryPoint:="IWICBitmapLock_GetDataPointer_STA_Proxy")>
    Private Shared Function GetDataPointer(<[In]> ByVal pILock As IntPtr, <Out> ByRef pcbBufferSize As Integer,
                                             <Out> ByRef ppbData As IntPtr) As Integer
    End Function
    <DllImport("windowscodecs.dll", EntryPoint:="IWICImagingFactory_CreateFormatConverter_Proxy")>
    Private Shared Function CreateFormatConverter(<[In]> ByVal pFactory As IntPtr, <Out> ByRef ppIFormatConverter As IntPtr) As Integer
    End Function
    <DllImport("windowscodecs.dll", EntryPoint:="IWICFormatConverter_Initialize_Proxy")>
    Private Shared Function InitializeFormatConverter(<[In]> ByVal pIFormatConverter As IntPtr, <[In]> ByVal pISource As IntPtr,
                                              <[In]> ByRef dstFormat As Guid, <[In]> ByVal dither As WICBitmapDitherType,
                                              <[In]> ByVal pIPalette As IntPtr, <[In]> ByVal alphaThresholdPercent As Double,
                                              <[In]> ByVal paletteTranslate As WICBitmapPaletteType) As Integer
    End Function
    <DllImport("windowscodecs.dll", EntryPoint:="IWICImagingFactory_CreateBitmapFromSource_Proxy")>
    Private Shared Function CreateBitmapFromSource(<[In]> ByVal pFactory As IntPtr, <[In]> ByVal pIBitmapSource As IntPtr,
                                                     <[In]> ByVal cacheOption As WICBitmapCreateCacheOption, <[In]> ByRef ppIBitmap As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' The target pixel format for the converter; its byte order B, G, R, A matches the in-memory
    ''' layout of GDI+ Format32bppArgb on little-endian Windows, so the pixels can be copied without
    ''' swizzling.
    ''' </summary>
    Private GUID_WICPixelFormat32bppBGRA As New Guid("{6fddc324-4e03-4bfe-b185-3d77768dc90f}")
    ''' <summary>
    ''' Shows frame 0 of the file in Form1.PictureBox19. If any step fails, it returns silently and
    ''' leaves the picture as it was. Each interface that was obtained is released, in reverse
    ''' order of creation, and the picture it replaces is disposed.
    ''' </summary>
    Public Sub GetDDSFile(ByVal DDSPath As String)
        Dim width As Integer = 0, height As Integer = 0, cbBufferSize As Integer = 0, frame As Integer = 0
        Dim rect As New WICRect
        Dim pIBitmapNonPre As IntPtr = IntPtr.Zero, pIDecoder As IntPtr = IntPtr.Zero,
            pIWICFactory As IntPtr = IntPtr.Zero, pIBitmapFrame As IntPtr = IntPtr.Zero, pIFormatConverter As IntPtr = IntPtr.Zero
        Dim pILock As IntPtr = IntPtr.Zero, pv As IntPtr = IntPtr.Zero

        ' Each nested call depends on the pointer produced by the one before it, so a failure at
        ' any depth skips all deeper steps and only releases what already exists.
        If CreateImagingFactory(WINCODEC_SDK_VERSION2, pIWICFactory) = S_OK Then

            If CreateDecoderFromFilename(pIWICFactory, DDSPath, IntPtr.Zero, WICAccessOption.GENERIC_READ,
                       WICDecodeOptions.WICDecodeMetadataCacheOnLoad, pIDecoder) = S_OK Then

                ' A file that decodes but reports zero frames is skipped here, before GetFrame is
                ' asked for index 0.
                If GetFrameCount(pIDecoder, frame) = S_OK AndAlso frame > 0 Then

                    If GetFrame(pIDecoder, 0, pIBitmapFrame) = S_OK Then

                        ' AndAlso stops Initialize from running when the converter was not
                        ' created; if the converter was created but Initialize failed, its pointer
                        ' is non-zero and is still released further down.
                        If CreateFormatConverter(pIWICFactory, pIFormatConverter) = S_OK AndAlso
                                InitializeFormatConverter(pIFormatConverter, pIBitmapFrame, GUID_WICPixelFormat32bppBGRA,
                                     WICBitmapDitherType.WICBitmapDitherTypeNone, IntPtr.Zero, 0.0,
                                     WICBitmapPaletteType.WICBitmapPaletteTypeMedianCut) = S_OK Then

                            ' The lock below needs a real bitmap, not the converter;
                            ' WICBitmapCacheOnLoad makes the bitmap pull and store the converted
                            ' pixels now.
                            If CreateBitmapFromSource(pIWICFactory, pIFormatConverter, WICBitmapCreateCacheOption.WICBitmapCacheOnLoad,
                                                   pIBitmapNonPre) = S_OK Then

                                If GetSize(pIBitmapNonPre, width, height) = S_OK Then

                                    ' The lock rectangle covers the whole bitmap, so the data
                                    ' pointer spans every row.
                                    rect.X = 0 : rect.Y = 0 : rect.Width = width : rect.Height = height

                                    If WicLockBits(pIBitmapNonPre, rect, WICBitmapLockFlags.WICBitmapLockRead, pILock) = S_OK Then

                                        If GetDataPointer(pILock, cbBufferSize, pv) = S_OK Then
                                            ' The array is sized from the byte count WIC reports
                                            ' for the lock; for a 256 by 256 image with packed
                                            ' rows, that is 256 × 256 × 4 = 262,144 bytes.
                                            Dim buffer(cbBufferSize - 1) As Byte
                                            ' Marshal.Copy has no unmanaged-to-unmanaged overload,
                                            ' so the pixels pass through this managed array on
                                            ' their way to the GDI+ bitmap.
                                            Marshal.Copy(pv, buffer, 0, cbBufferSize)
                                            Dim bitmap = New Bitmap(width, height, Imaging.PixelFormat.Format32bppArgb)
                                            Dim BmpData As BitmapData = bitmap.LockBits(New Rectangle(0, 0, width, height),
                                                                               ImageLockMode.WriteOnly, bitmap.PixelFormat)
                                            ' Writes the same byte count starting at Scan0 of the
                                            ' GDI+ bitmap, which was locked for writing at the
                                            ' same width and height.
                                            Marshal.Copy(buffer, 0, BmpData.Scan0, cbBufferSize)
                                            bitmap.UnlockBits(BmpData)
                                            ' The new image is assigned before the old one is
                                            ' disposed, so the picture box never holds a disposed
                                            ' image.
                                            Dim previous As Image = Form1.PictureBox19.Image
                                            Form1.PictureBox19.Image = bitmap
                                            If previous IsNot Nothing Then previous.Dispose()
                                        End If
                                        ' The lock is released before the bitmap it was taken on.
                                        Marshal.Release(pILock)
                                    End If
                                End If
                                Marshal.Release(pIBitmapNonPre)
                            End If
                        End If
                        ' The check guards the case where creating the converter failed and the
                        ' pointer stayed zero.
                        If pIFormatConverter <> IntPtr.Zero Then Marshal.Release(pIFormatConverter)
                        Marshal.Release(pIBitmapFrame)
                    End If
                End If
                Marshal.Release(pIDecoder)
            End If
            Marshal.Release(pIWICFactory)
        End If
    End Sub
    ''' <summary>
    ''' Sequential layout keeps the four 32-bit fields in native order, so the structure can be
    ''' passed by reference to the lock call.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure WICRect
        Public X As Integer
        Public Y As Integer
        Public Width As Integer
        Public Height As Integer
    End Structure
    ''' <summary>
    ''' Unnumbered members count up from 0, so CacheOnLoad is 2.
    ''' </summary>
    Private Enum WICBitmapCreateCacheOption
        WICBitmapNoCache
        WICBitmapCacheOnDemand
        WICBitmapCacheOnLoad
    End Enum
    Private Enum WICBitmapDitherType
        WICBitmapDitherTypeNone
        ''' <summary>
        ''' Solid is explicitly 0, the same as None, so the members after it continue from 1.
        ''' </summary>
        WICBitmapDitherTypeSolid = 0
        WICBitmapDitherTypeOrdered4x4
        WICBitmapDitherTypeOrdered8x8
        WICBitmapDitherTypeOrdered16x16
        WICBitmapDitherTypeSpiral4x4
        WICBitmapDitherTypeSpiral8x8
        WICBitmapDitherTypeDualSpiral4x4
        WICBitmapDitherTypeDualSpiral8x8
        WICBitmapDitherTypeErrorDiffusion
    End Enum
    Private Enum WICBitmapLockFlags
        ''' <summary>
        ''' Read-only access is enough, because the pixels are only copied out.
        ''' </summary>
        WICBitmapLockRead = &H1
        WICBitmapLockWrite = &H2
    End Enum
    Private Enum WICBitmapPaletteType
        WICBitmapPaletteTypeCustom
        WICBitmapPaletteTypeMedianCut
        WICBitmapPaletteTypeFixedBW
        WICBitmapPaletteTypeFixedHalftone8
        WICBitmapPaletteTypeFixedHalftone27
        WICBitmapPaletteTypeFixedHalftone64
        WICBitmapPaletteTypeFixedHalftone125
        WICBitmapPaletteTypeFixedHalftone216
        ''' <summary>
        ''' This alias takes the value of FixedHalftone216, so FixedHalftone252 continues from that
        ''' value plus one.
        ''' </summary>
        WICBitmapPaletteTypeFixedWebPalette = WICBitmapPaletteTypeFixedHalftone216
        WICBitmapPaletteTypeFixedHalftone252
        WICBitmapPaletteTypeFixedHalftone256
        WICBitmapPaletteTypeFixedGray4
        WICBitmapPaletteTypeFixedGray16
        WICBitmapPaletteTypeFixedGray256
    End Enum
    ''' <summary>
    ''' CacheOnLoad (1) is what the decoder is created with, so metadata is read when the file is
    ''' opened.
    ''' </summary>
    Private Enum WICDecodeOptions
        WICDecodeMetadataCacheOnDemand
        WICDecodeMetadataCacheOnLoad
    End Enum
    Private Enum WICAccessOption
        ''' <summary>
        ''' In Visual Basic this hex literal is the Integer -2147483648, which has the same bit
        ''' pattern as the native generic-read flag.
        ''' </summary>
        GENERIC_READ = &H80000000
        GENERIC_WRITE = &H40000000
    End Enum

End Class
