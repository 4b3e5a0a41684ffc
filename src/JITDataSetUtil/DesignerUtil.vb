' Both functions take the assembly that defines Integer and compare the upper-cased end of its
' full name, where the public key token sits, with a fixed suffix.
Imports System.Reflection
Namespace JITDataSetUtil
    Public Class DesignerUtil
        Public Shared Function IsDesignTime() As Boolean
            Dim coreAssembly As [Assembly] = GetType(Integer).Assembly
            If coreAssembly IsNot Nothing Then
                ' Upper-casing makes the match ignore letter case; any other suffix falls through
                ' to False.
                If (coreAssembly.FullName.ToUpper.EndsWith("B77A5C561934E089")) Then
                    Return True
                End If
            End If
            Return False
        End Function

        Public Shared Function IsRunTime() As Boolean
            Dim coreAssembly As [Assembly] = GetType(Integer).Assembly
            If coreAssembly IsNot Nothing Then
                ' This check is separate from IsDesignTime, so both can return False.
                If (coreAssembly.FullName.ToUpper.EndsWith("969DB8053D3322AC")) Then
                    Return True
                End If
            End If
            Return False
        End Function
    End Class
End Namespace
