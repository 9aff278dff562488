' Replacement for the missing Microsoft.International.Converters.TraditionalChineseToSimplifiedConverter
' library, which no registry serves. It holds only what Converter.vb calls and hands the work on to
' the system's OpenCC library (Debian package libopencc1.1) and its t2s/s2t configurations.
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Microsoft.International.Converters.TraditionalChineseToSimplifiedConverter

    Public Enum ChineseConversionDirection
        TraditionalToSimplified
        SimplifiedToTraditional
    End Enum

    Public NotInheritable Class ChineseConverter
        Private Const Library As String = "libopencc.so.1.1"

        <DllImport(Library)> Private Shared Function opencc_open(ByVal configFileName As Byte()) As IntPtr
        End Function
        <DllImport(Library)> Private Shared Function opencc_convert_utf8(ByVal opencc As IntPtr, ByVal input As Byte(), ByVal length As UIntPtr) As IntPtr
        End Function
        <DllImport(Library)> Private Shared Sub opencc_convert_utf8_free(ByVal str As IntPtr)
        End Sub
        <DllImport(Library)> Private Shared Function opencc_close(ByVal opencc As IntPtr) As Integer
        End Function

        Private Sub New()
        End Sub

        Public Shared Function Convert(ByVal text As String, ByVal direction As ChineseConversionDirection) As String
            Dim config As String = If(direction = ChineseConversionDirection.TraditionalToSimplified, "t2s.json", "s2t.json")
            Dim handle As IntPtr = opencc_open(Encoding.UTF8.GetBytes(config & ChrW(0)))
            If handle = New IntPtr(-1) Then Throw New InvalidOperationException("OpenCC cannot open " & config)
            Try
                Dim input As Byte() = Encoding.UTF8.GetBytes(text)
                Dim output As IntPtr = opencc_convert_utf8(handle, input, New UIntPtr(CUInt(input.Length)))
                If output = IntPtr.Zero Then Throw New InvalidOperationException("OpenCC cannot convert the text")
                Try
                    Dim length As Integer = 0
                    While Marshal.ReadByte(output, length) <> 0
                        length += 1
                    End While
                    Dim bytes(length - 1) As Byte
                    Marshal.Copy(output, bytes, 0, length)
                    Return Encoding.UTF8.GetString(bytes)
                Finally
                    opencc_convert_utf8_free(output)
                End Try
            Finally
                opencc_close(handle)
            End Try
        End Function
    End Class

End Namespace
