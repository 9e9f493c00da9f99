' Declares the native SOURCE1 entry point in TEST6DLL.DLL so the form can call it with arrays,
' integers and strings.
Imports System
Imports System.Runtime
Imports System.Runtime.InteropServices
Namespace WindowsApplication1
Module Module1
    Friend NotInheritable Class NativeMethods

        ''' <summary>
        ''' Integers go by value, and arrays pass a pointer to their data, so values the native code
        ''' writes are visible afterwards. VBByRefStr strings go by reference as ANSI and are copied
        ''' back after the call.
        ''' </summary>
        <DllImport("TEST6DLL.DLL", EntryPoint:="SOURCE1", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
        Public Shared Sub SOURCE1(ByVal RA As Single(), ByVal RB As Single(), ByVal N As Integer, ByVal AB As Single(), ByVal X_IN As Single(), ByVal X_UIT As Single(), ByVal KEER As Integer, ByVal NROOT As Integer, ByVal X As Single(),
                                  ByVal BC_in As Integer, ByVal IERROR As Integer(), ByVal MAXN As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef fln2 As String, ByVal len2 As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef fln1 As String, ByVal len1 As Integer)

        End Sub
    End Class

End Module
End Namespace
