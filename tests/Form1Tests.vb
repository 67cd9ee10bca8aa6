''' <summary>
''' Tests Form1 in three ways: building it through the generated application class as the startup
''' path does, typing a code and clicking its button, and calling PrepararCodigoBarra directly on
''' sample inputs.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartOpensForm1WithItsIconLabelsFieldsAndButton()
        Dim applicationType = GetType(WindowsApplication1.Form1).Assembly.GetType("WindowsApplication1.My.MyApplication")
        Dim application = Activator.CreateInstance(applicationType)
        Dim nonPublic = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are non-public instance members, so reflection with
        ' NonPublic flags reaches them; the invoke must run first so that MainForm is set before
        ' it is read.
        applicationType.GetMethod("OnCreateMainForm", nonPublic).Invoke(application, Nothing)
        Using form = Assert.IsType(Of WindowsApplication1.Form1)(applicationType.GetProperty("MainForm", nonPublic).GetValue(application))
            Assert.Equal("Encriptador de Códigos de Barra", form.Text)
            Assert.Equal(New Drawing.Size(16, 16), form.Icon.Size)
            Assert.True(form.Controls("LabelControl1").Font.Bold)
            Assert.True(form.Controls("LabelControl2").Font.Bold)
            Assert.IsType(Of TextBox)(form.Controls("txtCodigo"))
            Assert.IsType(Of TextBox)(form.Controls("txtEncriptado"))
            Assert.Equal("Encriptar Cadena", form.Controls("Button1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EncodeButtonPutsTheEncodedCodeIntoTxtEncriptado()
        Using form As New WindowsApplication1.Form1()
            form.Show()
            form.Controls("txtCodigo").Text = "1234"
            CType(form.Controls("Button1"), Button).PerformClick()
            ' Input "1234" yields four characters: 203 and 204 on the outside, and 45 and 67
            ' between them.
            Assert.Equal(ChrW(203) & ChrW(45) & ChrW(67) & ChrW(204), form.Controls("txtEncriptado").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Input "abc" has no digits, so only 203 and 204 remain; "12a3" keeps three digits yet yields
    ''' two inner values.
    ''' </summary>
    <Theory>
    <InlineData("12a3", 203, 45, 63, 204)>
    <InlineData("9394", 203, 126, 197, 204)>
    <InlineData("abc", 203, 204)>
    Public Sub PrepararCodigoBarraDropsNonDigitsPadsOddCountsAndMapsEachPair(ByVal code As String, ByVal ParamArray expected As Integer())
        Using form As New WindowsApplication1.Form1()
            Assert.Equal(expected, form.PrepararCodigoBarra(code).Select(Function(c) AscW(c)))
        End Using
    End Sub

End Class
