''' <summary>
''' The run-time controls of the project: each is the Windows Forms control of its kind, with Props,
''' the settings of the design ("Да"/"Нет" texts) that the handlers in CodeAlg read and set.
''' </summary>
Public Class runF
    Inherits Form
    Public ReadOnly Property Props As New Propertys(Me)
    Private zakryvaetsya As Boolean

    Public Sub New()
        ' The design places every window itself.
        StartPosition = FormStartPosition.Manual
    End Sub

    ''' <summary>
    ''' Mono's Application.Exit raises FormClosing on every open form, this one included while its
    ''' own FormClosing handler runs; that nested call is let through without the handler.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        If zakryvaetsya Then Return
        zakryvaetsya = True
        Try
            MyBase.OnFormClosing(e)
        Finally
            zakryvaetsya = False
        End Try
    End Sub
End Class

Public Class runB
    Inherits Button
    Public ReadOnly Property Props As New Propertys(Me)

    ''' <summary>The project object this button stands for: the button itself, as registered.</summary>
    Public ReadOnly Property MyObj As Object
        Get
            Return Me
        End Get
    End Property
End Class

Public Class runT
    Inherits TextBox
    Public ReadOnly Property Props As New Propertys(Me)
End Class

Public Class runP
    Inherits Panel
    Public ReadOnly Property Props As New Propertys(Me)

    Public Sub New()
        BorderStyle = BorderStyle.FixedSingle
    End Sub
End Class

Public Class runTl
    Inherits DataGridView
    Public ReadOnly Property Props As New Propertys(Me)
End Class

Public Class runRT
    Inherits RichTextBox
    Public ReadOnly Property Props As New Propertys(Me)
End Class

Public Class runMd
    Inherits PictureBox
    Public ReadOnly Property Props As New Propertys(Me)
End Class

Public Class runLb
    Inherits Label
    Public ReadOnly Property Props As New Propertys(Me)
End Class

''' <summary>The settings of one control, as texts; "Да" and "Нет" stand for True and False.</summary>
Public Class Propertys
    Private ReadOnly Obj As Control
    ''' <summary>The media's picture as read from its file, before it is fitted to the media's size.</summary>
    Private Kartinka As Image

    Public Sub New(obj As Control)
        Me.Obj = obj
    End Sub

    Public Property MainForm As String = "Нет"
    Public Property ForbidClose As String = "Нет"
    Public Property InternetLink As String = "Нет"
    ''' <summary>"Да" lets a text box take digits only (TextBoxAllow).</summary>
    Public Property OnlyDigits As String = "Нет"

    Public Property Visible As String
        Get
            Return If(Obj.Visible, "Да", "Нет")
        End Get
        Set(value As String)
            Obj.Visible = DaOrNet(value)
        End Set
    End Property

    Public Property Enabled As String
        Get
            Return If(Obj.Enabled, "Да", "Нет")
        End Get
        Set(value As String)
            Obj.Enabled = DaOrNet(value)
        End Set
    End Property

    Public Property Text As String
        Get
            Return Obj.Text
        End Get
        Set(value As String)
            Obj.Text = value
        End Set
    End Property

    ''' <summary>The media's picture file, relative to the program's folder.</summary>
    Public WriteOnly Property Picture As String
        Set(value As String)
            Kartinka = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, value))
            Refresh()
        End Set
    End Property

    ''' <summary>Opens the link in the system's web browser.</summary>
    Public Sub GoInternetLink(link As String)
        Process.Start("xdg-open", link)
    End Sub

    ''' <summary>Draws the media's picture again at the media's present size.</summary>
    Public Sub Refresh()
        Dim media As PictureBox = Obj
        If Kartinka Is Nothing OrElse media.Width < 1 OrElse media.Height < 1 Then Return
        media.Image?.Dispose()
        media.Image = New Bitmap(Kartinka, media.ClientSize)
    End Sub
End Class
