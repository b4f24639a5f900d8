Imports System.Reflection

''' <summary>
''' Drives the forms as a user does: buttons by their caption, keys through ProcessCmdKey, and
''' the events that only a mouse raises through the control's own On... method.
''' </summary>
Module TestForms

    ' Presses the buttons named by the space-separated captions; y√x, x² and x^y name the
    ' captionless root, square and power buttons.
    Sub Press(ByVal calc As frmCalc, ByVal captions As String)
        For Each caption As String In captions.Split(" "c)
            Select Case caption
                Case "y√x" : calc._kansu_9.PerformClick()
                Case "x²" : calc._kansu_10.PerformClick()
                Case "x^y" : calc._kansu_11.PerformClick()
                Case "√" : calc._kansu_8.PerformClick()
                Case Else : FindButton(calc, caption).PerformClick()
            End Select
        Next
    End Sub

    Private Function FindButton(ByVal parent As Control, ByVal caption As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text = caption Then Return DirectCast(c, Button)
            Dim inner As Button = FindButton(c, caption)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Function PressKey(ByVal calc As frmCalc, ByVal key As Keys) As Boolean
        Dim args() As Object = {New Message(), key}
        Return CBool(GetType(frmCalc).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(calc, args))
    End Function

    Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal e As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

End Module
