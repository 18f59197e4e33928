Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Общие средства тестов: вызов закрытых членов формы и путь к данным тестов.
Module TestHelpers
    Function CallForm(ByVal form As Object, ByVal name As String, ParamArray args() As Object) As Object
        Dim m As MethodInfo = FormType(form).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Return m.Invoke(form, args)
    End Function

    Function FieldOf(ByVal form As Object, ByVal name As String) As Object
        Return FormType(form).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(form)
    End Function

    Private Function FormType(ByVal form As Object) As Type
        Return If(TypeOf form Is conf_Mitavik_KP.Main_Form, GetType(conf_Mitavik_KP.Main_Form), form.GetType())
    End Function

    Function DataFile(ByVal name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", name)
    End Function

    ' Форма с прочитанной конфигурацией, как её показывает Main_Load (без его диалогов).
    Function LoadedForm() As conf_Mitavik_KP.Main_Form
        Dim form As New FormWithoutLoad()
        form.Show()
        form.tabCtrl_.Enabled = True
        form.tabRele.Tag = True
        CallForm(form, "ReadFileConf", DataFile("SAVE.TXT"), False, False)
        form.TransGeneralZonToNumZon()
        form.ShowAllParmsConf()
        Return form
    End Function

    ' Событие, как его поднимает сам элемент управления (OnClick, OnMouseDown ...).
    Sub Raise(ByVal ctrl As Object, ByVal onEvent As String, ByVal e As EventArgs)
        ctrl.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctrl, New Object() {e})
    End Sub

    ' Нажатие левой кнопки мыши на элементе (обработчики на MouseDown).
    Sub PressMouse(ByVal ctrl As Control)
        Raise(ctrl, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    ' Пока идёт action, таймер закрывает окна сообщений (MsgBox) кнопкой OK, чтобы они не ждали
    ' человека, и вызывает onTick; возвращает заголовки показанных сообщений.
    Function Messages(ByVal action As Action, Optional ByVal onTick As Action = Nothing) As List(Of String)
        Dim shown As New List(Of String)
        Using timer As New Timer With {.Interval = 300}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If f.GetType().Name = "MessageBoxForm" Then shown.Add(f.Text) : f.DialogResult = DialogResult.OK
                                       Next
                                       If onTick IsNot Nothing Then onTick()
                                   End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    ' Диалог ключей: "Новый" -> "Ввести код вручную" -> код в ячейке -> "Применить".
    Sub AddTypedKey(ByVal keys As conf_Mitavik_KP.Keys, ByVal code As String)
        Raise(keys.newKey, "OnClick", EventArgs.Empty)
        Raise(keys.inputValueKey, "OnClick", EventArgs.Empty)
        keys.keysZone.EditingControl.Text = code
        keys.keysZone.EndEdit()
        PressMouse(keys.okEditKey)
    End Sub

    ' Пишет configDateDevice так, как это делает программа (WriteConfigToStream), в файл path.
    Sub WriteConfig(ByVal form As Object, ByVal path As String)
        Using sw As New StreamWriter(path, False, System.Text.Encoding.GetEncoding(1251))
            CallForm(form, "WriteConfigToStream", sw, conf_Mitavik_KP.configDateDevice)
        End Using
    End Sub

    ' Строки конфигурации, которую программа записала бы сейчас.
    Function WrittenLines(ByVal form As Object) As String()
        Dim written As String = Path.GetTempFileName()
        WriteConfig(form, written)
        Return File.ReadAllLines(written, System.Text.Encoding.GetEncoding(1251))
    End Function
End Module

' Main_Form, показанная без события Load: Main_Load с его диалогами не вызывается.
Public Class FormWithoutLoad
    Inherits conf_Mitavik_KP.Main_Form
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
    End Sub
End Class
