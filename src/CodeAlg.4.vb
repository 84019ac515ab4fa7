Partial Module CodeAlg

    ''' <summary>
    ''' This runs only once the window has really been disposed, meaning its closing was not
    ''' cancelled. For a main window it also ends the program from here.
    ''' </summary>
    Public Sub Окно10Окно10_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Окно10Окно10.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(Окно10Окно10.Props.MainForm) Then
            ' This is set before Application.Exit so that the closing handlers of the other
            ' windows take their exit branch instead of cancelling and hiding.
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Closing rules, checked in this order: ForbidClose wins even over MainForm, so a main window
    ''' marked that way cannot be closed by the user. Otherwise a main window, or any window while
    ''' proj.isCLOSING is set, ends the program. Every other window is only hidden.
    ''' </summary>
    Public Sub Окно10Окно10_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Окно10Окно10.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(Окно10Окно10.Props.ForbidClose) Then
            ' The close is cancelled, and the window is neither hidden nor is the program exited.
            e.Cancel = True
        ElseIf UCase(Окно10Окно10.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            Окно10Окно10.Hide()
            ' The window is hidden first so it disappears at once. e.Cancel stays False, so this
            ' window closes as well.
            Application.Exit()
        Else
            ' Cancelling stops the form from being closed and disposed, so the same instance can
            ' be shown again later with its contents kept.
            e.Cancel = True
            Окно10Окно10.Hide()
        End If
    End Sub

    ''' <summary>
    ''' TextBoxAllow decides for each key. When it returns True, Handled is set and the character is
    ''' not entered into the text box.
    ''' </summary>
    Public Sub Окно10Текст10_KeyPressNado(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Окно10Текст10.KeyPress
        'This event is when text window control gets key press
        e.Handled = TextBoxAllow(sender, e)
    End Sub

    ''' <summary>
    ''' This follows the same rule as Окно10Окно10_DisposedEnd: a disposed main window sets
    ''' proj.isCLOSING and then exits.
    ''' </summary>
    Public Sub Окно20Окно20_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Окно20Окно20.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(Окно20Окно20.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' This uses the same order as Окно10Окно10_FormClosingNado: ForbidClose first, then main
    ''' window or proj.isCLOSING, then hide.
    ''' </summary>
    Public Sub Окно20Окно20_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Окно20Окно20.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(Окно20Окно20.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(Окно20Окно20.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            Окно20Окно20.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            Окно20Окно20.Hide()
        End If
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub ОкноЗеренНур0ОкноЗеренНур0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноЗеренНур0ОкноЗеренНур0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(ОкноЗеренНур0ОкноЗеренНур0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub ОкноЗеренНур0ОкноЗеренНур0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles ОкноЗеренНур0ОкноЗеренНур0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(ОкноЗеренНур0ОкноЗеренНур0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(ОкноЗеренНур0ОкноЗеренНур0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            ОкноЗеренНур0ОкноЗеренНур0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            ОкноЗеренНур0ОкноЗеренНур0.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The clicked link is followed only when this text box's InternetLink flag is set; otherwise
    ''' the click does nothing. The link text is passed on unchanged.
    ''' </summary>
    Public Sub ОкноЗеренНур0Текстовый_документ10_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноЗеренНур0Текстовый_документ10.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноЗеренНур0Текстовый_документ10.Props.InternetLink) Then ОкноЗеренНур0Текстовый_документ10.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноЗеренНур0Текстовый_документ20_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноЗеренНур0Текстовый_документ20.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноЗеренНур0Текстовый_документ20.Props.InternetLink) Then ОкноЗеренНур0Текстовый_документ20.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub ОкноСункар0ОкноСункар0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноСункар0ОкноСункар0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(ОкноСункар0ОкноСункар0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub ОкноСункар0ОкноСункар0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles ОкноСункар0ОкноСункар0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(ОкноСункар0ОкноСункар0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(ОкноСункар0ОкноСункар0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            ОкноСункар0ОкноСункар0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            ОкноСункар0ОкноСункар0.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноСункар0Текстовый_документ10_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноСункар0Текстовый_документ10.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноСункар0Текстовый_документ10.Props.InternetLink) Then ОкноСункар0Текстовый_документ10.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub ОкноЗеренТур0ОкноЗеренТур0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноЗеренТур0ОкноЗеренТур0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(ОкноЗеренТур0ОкноЗеренТур0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub ОкноЗеренТур0ОкноЗеренТур0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles ОкноЗеренТур0ОкноЗеренТур0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(ОкноЗеренТур0ОкноЗеренТур0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(ОкноЗеренТур0ОкноЗеренТур0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            ОкноЗеренТур0ОкноЗеренТур0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            ОкноЗеренТур0ОкноЗеренТур0.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Props.Refresh is called on every size change of this media control.
    ''' </summary>
    Public Sub ОкноЗеренТур0Медиа10_SizeChangedNado(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноЗеренТур0Медиа10.SizeChanged
        ОкноЗеренТур0Медиа10.Props.Refresh()
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноЗеренТур0Текстовый_документ10_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноЗеренТур0Текстовый_документ10.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноЗеренТур0Текстовый_документ10.Props.InternetLink) Then ОкноЗеренТур0Текстовый_документ10.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub ОкноТулпар0ОкноТулпар0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноТулпар0ОкноТулпар0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(ОкноТулпар0ОкноТулпар0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub ОкноТулпар0ОкноТулпар0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles ОкноТулпар0ОкноТулпар0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(ОкноТулпар0ОкноТулпар0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(ОкноТулпар0ОкноТулпар0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            ОкноТулпар0ОкноТулпар0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            ОкноТулпар0ОкноТулпар0.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Props.Refresh is called on every size change of this media control.
    ''' </summary>
    Public Sub ОкноТулпар0Медиа10_SizeChangedNado(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноТулпар0Медиа10.SizeChanged
        ОкноТулпар0Медиа10.Props.Refresh()
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноТулпар0Текстовый_документ10_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноТулпар0Текстовый_документ10.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноТулпар0Текстовый_документ10.Props.InternetLink) Then ОкноТулпар0Текстовый_документ10.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноТулпар0Текстовый_документ20_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноТулпар0Текстовый_документ20.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноТулпар0Текстовый_документ20.Props.InternetLink) Then ОкноТулпар0Текстовый_документ20.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub ОкноВосточная0ОкноВосточная0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноВосточная0ОкноВосточная0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(ОкноВосточная0ОкноВосточная0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub ОкноВосточная0ОкноВосточная0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles ОкноВосточная0ОкноВосточная0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(ОкноВосточная0ОкноВосточная0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(ОкноВосточная0ОкноВосточная0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            ОкноВосточная0ОкноВосточная0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            ОкноВосточная0ОкноВосточная0.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноВосточная0Текстовый_документ10_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноВосточная0Текстовый_документ10.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноВосточная0Текстовый_документ10.Props.InternetLink) Then ОкноВосточная0Текстовый_документ10.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' Props.Refresh is called on every size change of this media control.
    ''' </summary>
    Public Sub ОкноВосточная0Медиа10_SizeChangedNado(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноВосточная0Медиа10.SizeChanged
        ОкноВосточная0Медиа10.Props.Refresh()
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub ОкноКарагайлы0ОкноКарагайлы0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноКарагайлы0ОкноКарагайлы0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(ОкноКарагайлы0ОкноКарагайлы0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub ОкноКарагайлы0ОкноКарагайлы0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles ОкноКарагайлы0ОкноКарагайлы0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(ОкноКарагайлы0ОкноКарагайлы0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(ОкноКарагайлы0ОкноКарагайлы0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            ОкноКарагайлы0ОкноКарагайлы0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            ОкноКарагайлы0ОкноКарагайлы0.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Props.Refresh is called on every size change of this media control.
    ''' </summary>
    Public Sub ОкноКарагайлы0Медиа10_SizeChangedNado(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноКарагайлы0Медиа10.SizeChanged
        ОкноКарагайлы0Медиа10.Props.Refresh()
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноКарагайлы0Текстовый_документ10_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноКарагайлы0Текстовый_документ10.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноКарагайлы0Текстовый_документ10.Props.InternetLink) Then ОкноКарагайлы0Текстовый_документ10.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноКарагайлы0Текстовый_документ20_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноКарагайлы0Текстовый_документ20.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноКарагайлы0Текстовый_документ20.Props.InternetLink) Then ОкноКарагайлы0Текстовый_документ20.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub ОкноКалкаман0ОкноКалкаман0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноКалкаман0ОкноКалкаман0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(ОкноКалкаман0ОкноКалкаман0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub ОкноКалкаман0ОкноКалкаман0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles ОкноКалкаман0ОкноКалкаман0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(ОкноКалкаман0ОкноКалкаман0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(ОкноКалкаман0ОкноКалкаман0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            ОкноКалкаман0ОкноКалкаман0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            ОкноКалкаман0ОкноКалкаман0.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Props.Refresh is called on every size change of this media control.
    ''' </summary>
    Public Sub ОкноКалкаман0Медиа10_SizeChangedNado(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноКалкаман0Медиа10.SizeChanged
        ОкноКалкаман0Медиа10.Props.Refresh()
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноКалкаман0Текстовый_документ10_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноКалкаман0Текстовый_документ10.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноКалкаман0Текстовый_документ10.Props.InternetLink) Then ОкноКалкаман0Текстовый_документ10.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноКалкаман0Текстовый_документ20_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноКалкаман0Текстовый_документ20.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноКалкаман0Текстовый_документ20.Props.InternetLink) Then ОкноКалкаман0Текстовый_документ20.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub ОкноЗерендаистория0ОкноЗерендаистория0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноЗерендаистория0ОкноЗерендаистория0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(ОкноЗерендаистория0ОкноЗерендаистория0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub ОкноЗерендаистория0ОкноЗерендаистория0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles ОкноЗерендаистория0ОкноЗерендаистория0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(ОкноЗерендаистория0ОкноЗерендаистория0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(ОкноЗерендаистория0ОкноЗерендаистория0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            ОкноЗерендаистория0ОкноЗерендаистория0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            ОкноЗерендаистория0ОкноЗерендаистория0.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноЗерендаистория0Текстовый_документ10_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноЗерендаистория0Текстовый_документ10.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноЗерендаистория0Текстовый_документ10.Props.InternetLink) Then ОкноЗерендаистория0Текстовый_документ10.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' Props.Refresh is called on every size change of this media control.
    ''' </summary>
    Public Sub ОкноЗерендаистория0Медиа10_SizeChangedNado(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноЗерендаистория0Медиа10.SizeChanged
        ОкноЗерендаистория0Медиа10.Props.Refresh()
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub Окно30Окно30_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Окно30Окно30.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(Окно30Окно30.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub Окно30Окно30_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Окно30Окно30.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(Окно30Окно30.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(Окно30Окно30.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            Окно30Окно30.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            Окно30Окно30.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Props.Refresh is called on every size change of this media control.
    ''' </summary>
    Public Sub Окно30Медиа10_SizeChangedNado(ByVal sender As Object, ByVal e As System.EventArgs) Handles Окно30Медиа10.SizeChanged
        Окно30Медиа10.Props.Refresh()
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub ОкнооПРОГРАММЕ0ОкнооПРОГРАММЕ0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкнооПРОГРАММЕ0ОкнооПРОГРАММЕ0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(ОкнооПРОГРАММЕ0ОкнооПРОГРАММЕ0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub ОкнооПРОГРАММЕ0ОкнооПРОГРАММЕ0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles ОкнооПРОГРАММЕ0ОкнооПРОГРАММЕ0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(ОкнооПРОГРАММЕ0ОкнооПРОГРАММЕ0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(ОкнооПРОГРАММЕ0ОкнооПРОГРАММЕ0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            ОкнооПРОГРАММЕ0ОкнооПРОГРАММЕ0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            ОкнооПРОГРАММЕ0ОкнооПРОГРАММЕ0.Hide()
        End If
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub ОкноМалиновый0ОкноМалиновый0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноМалиновый0ОкноМалиновый0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(ОкноМалиновый0ОкноМалиновый0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub ОкноМалиновый0ОкноМалиновый0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles ОкноМалиновый0ОкноМалиновый0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(ОкноМалиновый0ОкноМалиновый0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(ОкноМалиновый0ОкноМалиновый0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            ОкноМалиновый0ОкноМалиновый0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            ОкноМалиновый0ОкноМалиновый0.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Props.Refresh is called on every size change of this media control.
    ''' </summary>
    Public Sub ОкноМалиновый0Медиа10_SizeChangedNado(ByVal sender As Object, ByVal e As System.EventArgs) Handles ОкноМалиновый0Медиа10.SizeChanged
        ОкноМалиновый0Медиа10.Props.Refresh()
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноМалиновый0Текстовый_документ10_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноМалиновый0Текстовый_документ10.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноМалиновый0Текстовый_документ10.Props.InternetLink) Then ОкноМалиновый0Текстовый_документ10.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' The link opens only when InternetLink is set for this text box.
    ''' </summary>
    Public Sub ОкноМалиновый0Текстовый_документ20_LinkClickedNado(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ОкноМалиновый0Текстовый_документ20.LinkClicked
        'This event occures when RichTextBox contain a pointer to internet site and we click 
        If DaOrNet(ОкноМалиновый0Текстовый_документ20.Props.InternetLink) Then ОкноМалиновый0Текстовый_документ20.Props.GoInternetLink(e.LinkText)
    End Sub

    ''' <summary>
    ''' A disposed main window sets proj.isCLOSING before exiting, so the other windows do not
    ''' cancel the exit.
    ''' </summary>
    Public Sub _Полезные_объекты0_Полезные_объекты0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Полезные_объекты0_Полезные_объекты0.Disposed
        'This event let us to do something when our form will be disposed
        If DaOrNet(_Полезные_объекты0_Полезные_объекты0.Props.MainForm) Then
            proj.isCLOSING = True
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' ForbidClose is checked first, then main window or proj.isCLOSING, and otherwise the window
    ''' is only hidden.
    ''' </summary>
    Public Sub _Полезные_объекты0_Полезные_объекты0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles _Полезные_объекты0_Полезные_объекты0.FormClosing
        'This event let us to do something before or when our form will close
        If DaOrNet(_Полезные_объекты0_Полезные_объекты0.Props.ForbidClose) Then
            e.Cancel = True
        ElseIf UCase(_Полезные_объекты0_Полезные_объекты0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
            _Полезные_объекты0_Полезные_объекты0.Hide()
            Application.Exit()
        Else
            e.Cancel = True
            _Полезные_объекты0_Полезные_объекты0.Hide()
        End If
    End Sub

End Module
