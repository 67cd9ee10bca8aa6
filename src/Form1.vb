''' <summary>
''' When Button1 is clicked, turns the text in txtCodigo into a string shown in txtEncriptado: it
''' keeps the numeric characters, pairs them, and maps each pair to one character between two fixed
''' end characters.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        txtEncriptado.Text = PrepararCodigoBarra(txtCodigo.Text)
    End Sub

    Public Function PrepararCodigoBarra(ByVal DataToEncode As String) As String
        Dim I As Long
        Dim MyValue As Long
        Dim MyCode128 As String
        Dim DataTmp As String
        PrepararCodigoBarra = ""
        MyCode128 = ""
        DataTmp = ""
        DataToEncode = RTrim(LTrim(DataToEncode))
        ' Only single characters that IsNumeric accepts are kept; everything else is dropped.
        For I = 1 To Len(DataToEncode)
            If IsNumeric(Mid(DataToEncode, I, 1)) = True Then
                DataTmp = DataTmp & Mid(DataToEncode, I, 1)
            End If
        Next I
        DataToEncode = DataTmp
        ' An odd count gets a trailing "0", so "123" becomes "1230" and every pair is full.
        If (Len(DataToEncode) Mod 2) = 1 Then
            DataToEncode = DataToEncode & "0"
        End If
        For I = 1 To Len(DataToEncode) Step 2
            MyValue = CLng(Val(Mid(DataToEncode, I, 2)))
            ' Pairs 0 to 93 map to Chr(n+33), so 12 gives "-" and 30 gives "?"; pairs 94 to 99 map
            ' to Chr(n+103), so 95 gives Chr(198).
            If MyValue < 94 Then
                MyCode128 = MyCode128 & Chr(MyValue + 33)
            End If
            If MyValue > 93 Then
                MyCode128 = MyCode128 & Chr(MyValue + 103)
            End If
        Next I
        ' Input that is empty or has no numeric characters still returns the two end characters.
        PrepararCodigoBarra = Chr(203) & MyCode128 & Chr(204)
    End Function

End Class
