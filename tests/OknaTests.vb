''' <summary>
''' Checks how the windows behave through the project started once for all tests: a button opens a
''' hidden, disabled window, a click during the start opens nothing, a closed window hides and keeps
''' its text, ForbidClose keeps a window open, and closing the main window ends the program.
''' </summary>
Public Class OknaTests
    Public Sub New()
        Zapustit()
    End Sub

    <Fact>
    Sub Отели_открывает_Окно2()
        Окно20Окно20.Hide()
        Окно20Окно20.Enabled = False
        Окно10КнопкаОтели0.PerformClick()
        ' The window was hidden and disabled first, so both checks pass only if the click shows
        ' and enables it.
        Assert.True(Окно20Окно20.Visible)
        Assert.True(Окно20Окно20.Enabled)
    End Sub

    <Fact>
    Sub Клик_при_инициализации_ничего_не_открывает()
        Окно30Окно30.Hide()
        ' The Finally resets the flag, so a failing click cannot leave later tests with handlers
        ' that do nothing.
        proj.isINITIALIZATED = True
        Try
            Окно10КнопкаКарта0.PerformClick()
        Finally
            proj.isINITIALIZATED = False
        End Try
        Assert.False(Окно30Окно30.Visible)
    End Sub

    <Fact>
    Sub Закрытое_окно_прячется_и_открывается_с_тем_же_текстом()
        Окно10КнопкаОтели0.PerformClick()
        Окно20Кнопка_Зереннур0.PerformClick()
        ОкноЗеренНур0Текстовый_документ10.Text = "набранный текст"
        ОкноЗеренНур0ОкноЗеренНур0.Close()
        ' While isCLOSING is unset, Close must hide the window, not dispose it, so its typed text
        ' survives to be shown again.
        Assert.False(ОкноЗеренНур0ОкноЗеренНур0.Visible)
        Assert.False(ОкноЗеренНур0ОкноЗеренНур0.IsDisposed)
        Окно20Кнопка_Зереннур0.PerformClick()
        Assert.True(ОкноЗеренНур0ОкноЗеренНур0.Visible)
        Assert.Equal("набранный текст", ОкноЗеренНур0Текстовый_документ10.Text)
    End Sub

    <Fact>
    Sub ForbidClose_оставляет_окно_открытым()
        Окно10КнопкаОтели0.PerformClick()
        Окно20КнопкаСункар0.PerformClick()
        ОкноСункар0ОкноСункар0.Props.ForbidClose = "Да"
        Try
            ОкноСункар0ОкноСункар0.Close()
            Assert.True(ОкноСункар0ОкноСункар0.Visible)
        Finally
            ОкноСункар0ОкноСункар0.Props.ForbidClose = "Нет"
        End Try
    End Sub

    ''' <summary>The program runs in a domain of its own, so that its end leaves the other tests' windows.</summary>
    <Fact>
    Sub Закрытие_главного_окна_завершает_программу()
        Dim domen = AppDomain.CreateDomain("Программа", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            ' DoCallBack runs the shared method inside the new domain, whose static fields start
            ' empty, so Nachat builds a fresh project there; the result comes back as domain data.
            domen.DoCallBack(AddressOf ZakrytGlavnoeOkno)
            Assert.True(domen.GetData("итог"))
        Finally
            AppDomain.Unload(domen)
        End Try
    End Sub

    Shared Sub ZakrytGlavnoeOkno()
        Zapusk.Nachat()
        Окно10КнопкаОтели0.PerformClick()
        Окно20Кнопка_Зереннур0.PerformClick()
        ОкноЗеренНур0ОкноЗеренНур0.Close()
        Окно10Окно10.BeginInvoke(New MethodInvoker(AddressOf Окно10Окно10.Close))
        ' BeginInvoke only queues the main window's Close, which runs once this loop starts, and
        ' Run returns only when the loop is exited.
        Application.Run()
        AppDomain.CurrentDomain.SetData("итог", proj.isCLOSING AndAlso Окно10Окно10.IsDisposed AndAlso ОкноЗеренНур0ОкноЗеренНур0.IsDisposed)
    End Sub
End Class
