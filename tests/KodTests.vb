''' <summary>
''' Presses the code window's button with a wrong code and then the matching one, and checks that
''' the code field lets keys through according to its OnlyDigits setting.
''' </summary>
Public Class KodTests
    Public Sub New()
        Zapustit()
    End Sub

    <Fact>
    Sub Код_15962_прячет_поле_и_кнопку()
        Окно10Текст10.Text = "12345"
        Окно10Кнопка10.PerformClick()
        Assert.True(Окно10Текст10.Visible)
        Assert.True(Окно10Кнопка10.Visible)
        Окно10Текст10.Text = "15962"
        Окно10Кнопка10.PerformClick()
        Assert.False(Окно10Текст10.Visible)
        Assert.False(Окно10Кнопка10.Visible)
    End Sub

    <Fact>
    Sub Поле_кода_берёт_только_цифры()
        ' True means the key is kept out; a fresh runT keeps OnlyDigits at "Нет", so even its
        ' letter passes.
        Assert.True(TextBoxAllow(Окно10Текст10, New KeyPressEventArgs("a"c)))
        Assert.False(TextBoxAllow(Окно10Текст10, New KeyPressEventArgs("7"c)))
        Assert.False(TextBoxAllow(Окно10Текст10, New KeyPressEventArgs(ControlChars.Back)))
        Assert.False(TextBoxAllow(New runT, New KeyPressEventArgs("a"c)))
    End Sub
End Class
