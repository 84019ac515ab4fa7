''' <summary>The project object: every window, control and helper object under its unique name.</summary>
Public Class Proekt
    ''' <summary>True while the start applies the design: the handlers then do nothing.</summary>
    Public isINITIALIZATED As Boolean
    ''' <summary>Set once the main window is gone: every window then closes instead of hiding.</summary>
    Public isCLOSING As Boolean
    ''' <summary>Filled by the start, as "Window.Object" (Окно1.КнопкаОтели, Окно2.Окно2).</summary>
    Public ReadOnly Obekty As New Dictionary(Of String, Object)

    Public Function GetObjFromUniqName(name As String) As Object
        Return Obekty(name)
    End Function
End Class

''' <summary>The event a handler is running: kept in Idut from the handler's start until Zavershit.</summary>
Public Class PropertysSobyt
    Public Shared ReadOnly Idut As New List(Of PropertysSobyt)
    Public ReadOnly Obj As Object, E As EventArgs, Dop As Object, Sobytie As String

    Public Sub New(obj As Object, e As EventArgs, dop As Object, sobytie As String)
        Me.Obj = obj : Me.E = e : Me.Dop = dop : Me.Sobytie = sobytie
        Idut.Add(Me)
    End Sub

    Public Sub Zavershit()
        Idut.Remove(Me)
    End Sub
End Class

''' <summary>A helper object of the project (such as "_Экран"), known by its name.</summary>
Public Class PoleznieObj
    Public ReadOnly Name As String

    Public Sub New(name As String)
        Me.Name = name
    End Sub
End Class

Public Module peremens
    Public RunProj As Proekt

    Public ReadOnly Property proj As Proekt
        Get
            Return RunProj
        End Get
    End Property

    Public Function returnBoolean(value As Boolean) As Boolean
        Return value
    End Function

    Public Function DaOrNet(text As String) As Boolean
        Return UCase(text) = UCase(trans("Да"))
    End Function

    ''' <summary>The word in the program's language; Russian is its only language.</summary>
    Public Function trans(slovo As String, ParamArray flagi() As Boolean) As String
        Return slovo
    End Function

    ''' <summary>
    ''' True keeps the key out of the text box: a text box whose OnlyDigits is "Да" takes digits
    ''' only. Control keys such as Backspace always pass.
    ''' </summary>
    Public Function TextBoxAllow(sender As Object, e As KeyPressEventArgs) As Boolean
        Return Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso DaOrNet(sender.Props.OnlyDigits)
    End Function
End Module
