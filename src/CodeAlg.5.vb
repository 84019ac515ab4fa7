' Handles clicks on buttons of two windows, each by looking up another form object by its unique
' name from peremens.RunProj and switching its Visible property (and once Enabled) to "Да", or,
' for one button, hiding two controls when a text field matches a fixed value. Every handler
' follows the same order: exit early while RunProj.isINITIALIZATED is true, open a PropertysSobyt
' record for the "Клик" event, act, then call Zavershit on it. The MySplitStruct structure holds
' parallel arrays of split strings, texts and indexes, filled by four constructors that each set a
' different subset of them.
Imports System.Data.OleDb
Partial Module CodeAlg
#Region "Сгенерированные данные (не изменять)"
Public Sub Окно10КнопкаОтели0_Click(sender As Object,e As System.EventArgs) Handles Окно10КнопкаОтели0.Click
' The check comes before PropertysSobyt is created, so when the flag is set no event record is
' opened and Zavershit is not needed.
If peremens.RunProj.isINITIALIZATED Then Exit Sub
' Zavershit is called at the end of each handler, so any new return path added in between should
' also reach that call.
Dim s1 As New PropertysSobyt(Окно10КнопкаОтели0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("Окно2.Окно2")
' obj is typed As Object, so Props and Visible are resolved by late binding at run time, and a
' wrong name fails only when the button is clicked.
obj.Props.Visible="Да"
peremens.RunProj.GetObjFromUniqName("Окно2.Окно2").Props.Enabled="Да"
s1.Zavershit()
End Sub
Public Sub Окно10КнопкаКарта0_Click(sender As Object,e As System.EventArgs) Handles Окно10КнопкаКарта0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно10КнопкаКарта0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("Окно3.Окно3")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
Public Sub Окно10КнопкаИстория0_Click(sender As Object,e As System.EventArgs) Handles Окно10КнопкаИстория0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно10КнопкаИстория0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("ОкноЗерендаистория.ОкноЗерендаистория")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
Public Sub Окно10Кнопка10_Click(sender As Object,e As System.EventArgs) Handles Окно10Кнопка10.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно10Кнопка10.MyObj,e,Nothing,"Клик")
' Both sides pass through UCase, so the comparison does not depend on letter case; the number is
' converted to the string "15962" before the comparison.
Dim x1=UCase(peremens.RunProj.GetObjFromUniqName("Окно1.Текст1").Props.Text)
' returnBoolean receives the result of the string comparison; only when it returns True are the
' text field and button on Окно1 hidden, otherwise nothing changes.
If peremens.returnBoolean(x1=UCase(15962)) Then
peremens.RunProj.GetObjFromUniqName("Окно1.Текст1").Props.Visible="Нет"
peremens.RunProj.GetObjFromUniqName("Окно1.Кнопка1").Props.Visible="Нет"
End If
s1.Zavershit()
End Sub
Public Sub Окно10Кнопкапрограмма0_Click(sender As Object,e As System.EventArgs) Handles Окно10Кнопкапрограмма0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно10Кнопкапрограмма0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("ОкнооПРОГРАММЕ.ОкнооПРОГРАММЕ")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
Public Sub Окно20Кнопка_Зереннур0_Click(sender As Object,e As System.EventArgs) Handles Окно20Кнопка_Зереннур0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно20Кнопка_Зереннур0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("ОкноЗеренНур.ОкноЗеренНур")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
Public Sub Окно20КнопкаСункар0_Click(sender As Object,e As System.EventArgs) Handles Окно20КнопкаСункар0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно20КнопкаСункар0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("ОкноСункар.ОкноСункар")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
Public Sub Окно20КнопкаЗеренТур0_Click(sender As Object,e As System.EventArgs) Handles Окно20КнопкаЗеренТур0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно20КнопкаЗеренТур0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("ОкноЗеренТур.ОкноЗеренТур")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
Public Sub Окно20КнопкаКарагайлы0_Click(sender As Object,e As System.EventArgs) Handles Окно20КнопкаКарагайлы0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно20КнопкаКарагайлы0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("ОкноКарагайлы.ОкноКарагайлы")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
Public Sub Окно20КнопкаТулпар0_Click(sender As Object,e As System.EventArgs) Handles Окно20КнопкаТулпар0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно20КнопкаТулпар0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("ОкноТулпар.ОкноТулпар")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
Public Sub Окно20КнопкаВосточная0_Click(sender As Object,e As System.EventArgs) Handles Окно20КнопкаВосточная0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно20КнопкаВосточная0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("ОкноВосточная.ОкноВосточная")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
Public Sub Окно20КнопкаКалкаман0_Click(sender As Object,e As System.EventArgs) Handles Окно20КнопкаКалкаман0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно20КнопкаКалкаман0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("ОкноКалкаман.ОкноКалкаман")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
Public Sub Окно20Кнопкамалиновый0_Click(sender As Object,e As System.EventArgs) Handles Окно20Кнопкамалиновый0.Click
If peremens.RunProj.isINITIALIZATED Then Exit Sub
Dim s1 As New PropertysSobyt(Окно20Кнопкамалиновый0.MyObj,e,Nothing,"Клик")
Dim obj As Object=peremens.RunProj.GetObjFromUniqName("ОкноМалиновый.ОкноМалиновый")
obj.Props.Visible="Да"
s1.Zavershit()
End Sub
#End Region
End Module
Public Structure MySplitStruct
Public splity() As String,texty() As String,indexy() As Integer
''' <summary>
''' indexy is not assigned here and stays Nothing, so code that reads it must allow for that.
''' </summary>
Public Sub New(splits() As String,texts() As String)
splity = splits:texty = texts
End Sub
''' <summary>
''' The Boolean argument is never read; splity stays Nothing and indexy is a one-element array
''' holding 0.
''' </summary>
Public Sub New(nennuzhnaya_peremennaya As Boolean,ParamArray texts() As String)
texty=texts
indexy=New Integer(){0}
End Sub
Public Sub New(splits() As String,texts() As String,indexs() As Integer)
splity = splits:texty = texts:indexy=indexs
End Sub
Public Sub New(texts As String)
' Under implicit conversion New String(){0} gives splity a single element "0", while texty wraps
' the one given string and indexy holds 0.
splity = New String(){0}:texty = New String(){texts}:indexy=New Integer(){0}
End Sub
End Structure
