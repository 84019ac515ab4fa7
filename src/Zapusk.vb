''' <summary>
''' The start: creates the project, registers the fields of CodeAlg under their unique names, puts
''' each control into its window, applies design.txt, shows the main window and runs.
''' </summary>
Module Zapusk
    Sub Main()
        Nachat()
        Application.Run()
    End Sub

    Sub Nachat()
        RunProj = New Proekt With {.isINITIALIZATED = True}
        ' A field is named window + "0" + object + "0", "_" standing for a space after the first letter.
        For Each pole In GetType(CodeAlg).GetProperties(BindingFlags.Public Or BindingFlags.Static)
            Dim chasti = pole.Name.Split("0"c)
            proj.Obekty(Imya(chasti(0)) & "." & Imya(chasti(1))) = pole.GetValue(Nothing)
        Next
        For Each para In proj.Obekty
            Dim okno = para.Key.Split("."c)(0)
            If TypeOf para.Value Is Control AndAlso Not TypeOf para.Value Is Form Then proj.GetObjFromUniqName(okno & "." & okno).Controls.Add(para.Value)
        Next
        ' Each line: unique name, Tab, left, top, width, height, Tab, text, then Tab-separated Props settings as Name=Value.
        For Each stroka In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "design.txt"))
            If stroka = "" OrElse stroka.StartsWith("#") Then Continue For
            Dim chasti = stroka.Split(ControlChars.Tab)
            Dim obj = proj.GetObjFromUniqName(chasti(0))
            obj.Bounds = New RectangleConverter().ConvertFromInvariantString(chasti(1))
            obj.Props.Text = chasti(2)
            For Each nastroika In chasti.Skip(3)
                Dim imyaZnachenie = nastroika.Split("="c)
                CallByName(obj.Props, imyaZnachenie(0), CallType.Let, imyaZnachenie(1))
            Next
        Next
        proj.isINITIALIZATED = False
        For Each okno In proj.Obekty.Values.OfType(Of runF)()
            If DaOrNet(okno.Props.MainForm) Then okno.Show()
        Next
    End Sub

    Private Function Imya(chast As String) As String
        Return chast(0) & chast.Substring(1).Replace("_", " ")
    End Function
End Module
