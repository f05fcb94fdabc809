'テストの補助: モーダルのダイアログに順に答え、各テストを一時フォルダで動かす。
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui
    'テストが見たメッセージボックスの本文
    Public Messages As New List(Of String)
    ''' <summary>
    ''' Answer steps in order. Only the head is tried on each tick, and it leaves the queue only
    ''' when it returns True.
    ''' </summary>
    Private Steps As New Queue(Of Func(Of Form, Boolean))
    ''' <summary>
    ''' A Tick-based timer fires on the UI thread inside a modal dialog's message loop, which is how
    ''' steps reach dialogs while the code under test waits on them.
    ''' </summary>
    Private WithEvents Clock As Timer

    '一時フォルダを作り、カレントフォルダにする
    Function Folder() As String
        Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName())
        Directory.CreateDirectory(path)
        ' The current directory is process-wide, so relative paths in the code under test resolve
        ' into this fresh random folder.
        Directory.SetCurrentDirectory(path)
        Return path
    End Function

    '次に開くダイアログやフォームに順に答える。呼ぶ前に始める
    Sub Answer(ParamArray answers() As Func(Of Form, Boolean))
        Messages.Clear()
        Steps.Clear()
        For Each a In answers
            Steps.Enqueue(a)
        Next
        ' A new timer is made on each call, and steps are tried at most every 100 ms.
        Clock = New Timer With {.Interval = 100}
        Clock.Start()
    End Sub

    '答えがすべて使われたか確かめ、止める
    Sub Done()
        Clock.Stop()
        ' Fails if any step never matched a form.
        Assert.Equal(0, Steps.Count)
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        If Steps.Count = 0 Then Exit Sub
        Dim forms = Application.OpenForms
        If forms.Count = 0 Then Exit Sub
        ' The last open form is treated as the topmost one. A step that returns False stays
        ' queued, so unrelated forms are waited out. For example, with Answer(Press("Yes"),
        ' Choose("a.txt")), the message box is answered first and the file dialog on a later tick.
        If Steps.Peek()(forms(forms.Count - 1)) Then Steps.Dequeue()
    End Sub

    'メッセージボックスの本文を記録し、ボタン (Yes, No, OK) を押す
    Function Press(button As String) As Func(Of Form, Boolean)
        Return Function(f As Form)
                   If f.GetType().Name <> "MessageBoxForm" Then Return False
                   ' The body is read from a non-public field by reflection, because the form is
                   ' only known by its type name.
                   Dim text = CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                   Messages.Add(text)
                   Console.WriteLine(text)
                   For Each c As Control In f.Controls
                       If TypeOf c Is Button AndAlso c.Text = button Then CType(c, Button).PerformClick()
                   Next
                   Return True
               End Function
    End Function

    'ファイルのダイアログでファイル名を選ぶ
    Function Choose(path As String) As Func(Of Form, Boolean)
        Return Function(f As Form)
                   If f.GetType().Name <> "DialogForm" Then Return False
                   For Each c As Control In f.Controls
                       ' Only the editable combo box receives the file name.
                       If TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = path
                   Next
                   '上書きの確認が開いても時計が止まらないよう、押すのは Tick のあと
                   For Each c As Control In f.Controls
                       ' Tick returns True and dequeues this step before the posted click runs.
                       If TypeOf c Is Button AndAlso (c.Text = "Save" OrElse c.Text = "Open") Then f.BeginInvoke(New Action(AddressOf CType(c, Button).PerformClick))
                   Next
                   Return True
               End Function
    End Function

    'ファイルのダイアログを取り消す
    Function Cancel() As Func(Of Form, Boolean)
        Return Function(f As Form)
                   If f.GetType().Name <> "DialogForm" Then Return False
                   For Each c As Control In f.Controls
                       If TypeOf c Is Button AndAlso c.Text = "Cancel" Then CType(c, Button).PerformClick()
                   Next
                   Return True
               End Function
    End Function

    '型 T のフォームが開いたら action を行う
    Function OnForm(Of T As Form)(action As Action(Of T)) As Func(Of Form, Boolean)
        Return Function(f As Form)
                   ' Subclasses of T also match.
                   If Not TypeOf f Is T Then Return False
                   Console.WriteLine(f.GetType().Name)
                   action(CType(f, T))
                   Return True
               End Function
    End Function

    'Private のコントロールを名前で探す
    Function Find(Of T As Control)(form As Form, name As String) As T
        ' Searches all nested controls and takes the first match. It throws if no control has that
        ' name.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function
End Module
