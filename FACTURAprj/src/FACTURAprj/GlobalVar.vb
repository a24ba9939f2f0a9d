' Holds application-wide mutable state: module fields and the Shared members of LROWS can be
' reached from any code in the namespace without creating an instance.
Namespace FACTURAprj
Module GlobalVar

Public RicType As Integer
Public DocLock As Boolean
Public RequestRow As Integer

Structure LROWS
    Public Shared ToUpdate As Boolean = False
    Public Shared RegMin As Boolean = False
    
    ''' <summary>
    ''' Each column array starts with exactly two entries, at indexes 0 and 1; being Shared, one
    ''' copy serves every use of LROWS.
    ''' </summary>
    Public Shared col2() As String = {"", ""}
    Public Shared col3() As Integer = {0, 0}
    Public Shared col4() As Double = {0, 0}
    Public Shared col5() As Double = {0, 0}
    Public Shared col6() As Integer = {0, 0}
    Public Shared col7() As Double = {0, 0}
    Public Shared col8() As Integer = {0, 0}
    Public Shared col9() As Double = {0, 0}
    Public Shared col10() As Double = {0, 0}
    Public Shared col11() As String = {"", ""}

End Structure

End Module
End Namespace
