Public Class User
    '1:新規作成 2:ユーザー変更 3:名前変更 4:ユーザー削除
    Public UserMode As Integer
    'user.ini には登録ユーザー名を1行に1人ずつ、現在のユーザーを先頭に書く
    Private ini As String = 受付.GetAppPath() & "\user.ini"
    Private names As New List(Of String)

    Private Sub User_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If System.IO.File.Exists(ini) Then
            names.AddRange(System.IO.File.ReadAllLines(ini))
        End If
        ComboBox1.Items.AddRange(names.ToArray)
        Select Case UserMode
            Case 1
                Me.Text = "ユーザー新規作成"
            Case 2
                Me.Text = "ユーザー変更"
                ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
            Case 3
                Me.Text = "名前変更"
            Case 4
                Me.Text = "ユーザー削除"
                ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim name As String = ComboBox1.Text
        If name = "" Then
            MessageBox.Show("ユーザー名を入力してください。")
            Exit Sub
        End If
        Select Case UserMode
            Case 1
                names.Insert(0, name)
            Case 2
                names.Remove(name)
                names.Insert(0, name)
            Case 3
                If names.Count = 0 Then
                    names.Add(name)
                Else
                    names(0) = name
                End If
            Case 4
                names.Remove(name)
        End Select
        If names.Count = 0 Then
            System.IO.File.Delete(ini)
        Else
            System.IO.File.WriteAllLines(ini, names.ToArray)
        End If
        Me.Close()
    End Sub
End Class
