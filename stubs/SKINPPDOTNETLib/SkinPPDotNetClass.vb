' Stand-in for the skin engine's COM interop library (SKINPPDOTNETLib), which is a renderer and
' is not rebuilt here. It draws nothing: it only remembers the skin resource ID given to each
' window handle.
Public Class SkinPPDotNetClass
    Private ReadOnly resIds As New Dictionary(Of Integer, Integer)

    ''' <summary>
    ''' Gives the window the skin resource ID and returns the ID it had before (0 when it had none).
    ''' </summary>
    Public Function SetWindowResID(ByVal hWnd As Integer, ByVal resId As Integer) As Integer
        Dim previous As Integer = 0
        resIds.TryGetValue(hWnd, previous)
        resIds(hWnd) = resId
        Return previous
    End Function
End Class
