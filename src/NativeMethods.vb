' Wraps two Desktop Window Manager calls from dwmapi.dll so a window can check whether desktop
' composition is on and extend its frame into the client area; both wrappers turn any exception
' from the native call into False.
Imports System.Runtime.InteropServices

Public NotInheritable Class NativeMethods
    ''' <summary>
    ''' Fields are declared left, right, top, bottom to match the native MARGINS layout, while the
    ''' constructor takes left, top, right, bottom.
    ''' </summary>
    Public Structure WindowMargins
        Private _leftWidth As Integer
        Private _rightWidth As Integer
        Private _topHeight As Integer
        Private _bottomHeight As Integer
        Public Sub New(ByVal LeftWidth As Integer, ByVal TopHeight As Integer, ByVal RightWidth As Integer, ByVal BottomHeight As Integer)
            _leftWidth = LeftWidth
            _topHeight = TopHeight
            _rightWidth = RightWidth
            _bottomHeight = BottomHeight

        End Sub


    End Structure

    ''' <summary>
    ''' Shared across calls, so each IsCompositionEnabled call overwrites the previous answer.
    ''' </summary>
    Private Shared m_fDwmEnabled As Boolean

    <DllImport("dwmapi.dll", CharSet:=CharSet.Auto)> _
    Public Shared Sub DwmIsCompositionEnabled(ByRef pfEnabled As Boolean)
    End Sub

    <DllImport("dwmapi.dll", CharSet:=CharSet.Auto)> _
    Public Shared Function DwmExtendFrameIntoClientArea(ByVal hwnd As IntPtr, ByRef pMarInset As WindowMargins) As Integer
    End Function

    Public Shared Function IsCompositionEnabled()
        Try
            ' If dwmapi.dll cannot be loaded, this throws and the Catch returns False.
            DwmIsCompositionEnabled(m_fDwmEnabled)
            If m_fDwmEnabled Then
                Return True
            Else
                Return False
            End If
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns False instead of throwing when the native call cannot be made, and False when it
    ''' returns a failure code, as it does while desktop composition is off.
    ''' </summary>
    Public Shared Function ExtendFrameIntoClientArea(ByVal hwnd As IntPtr, ByVal Margin As WindowMargins)
        Try
            ' The native result is an HRESULT, where any non-negative value means success, so S_OK
            ' (0) yields True.
            Return DwmExtendFrameIntoClientArea(hwnd, Margin) >= 0
        Catch
            Return False
        End Try
    End Function
End Class
