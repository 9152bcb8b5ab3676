' Tells two environments apart by matching the public key token that ends the full name of the
' assembly defining Integer.
Option Explicit On
Option Strict Off


Namespace PELTALINDataSetUtil

    Public Class DesignerUtil

        Public Shared Function IsDesignTime() As Boolean
            Dim assem As Reflection.Assembly = GetType(Integer).Assembly
            If Not (assem Is Nothing) Then
                ' ToUpper makes the match case-insensitive, and each function returns False for
                ' any other token, so both functions can return False.
                If assem.FullName.ToUpper.EndsWith("B77A5C561934E089") Then Return True
            End If
            Return False
        End Function

        Public Shared Function IsRunTime() As Boolean
            Dim assem As Reflection.Assembly = GetType(Integer).Assembly
            If Not (assem Is Nothing) Then
                If assem.FullName.ToUpper.EndsWith("969DB8053D3322AC") Then Return True
            End If
            Return False
        End Function

    End Class

End Namespace
