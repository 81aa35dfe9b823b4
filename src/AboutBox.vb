''' <summary>
''' Fills the about dialog from the running assembly's metadata when the form loads, and closes the
''' form when OK is clicked.
''' </summary>
Public NotInheritable Class AboutBox

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 将程序集信息动态赋给窗体中的标签
        '
        ' 说明:
        '
        '   如果添加此对话框的程序集信息，可以将自己的程序集信息附加到
        '   应用程序属性中的 AssemblyInfo 或项目属性对话框（位于“项目”菜单下）；
        '   然后，方法将自动获取信息，以符合此段代码的要求。
        '
        '   或者，还可以将您自己的文本显式设置到标签中，并删除以下代码块。
        '

        ' 设置标题
        Dim ApplicationTitle As String
        ' An empty Title attribute falls back to the assembly name with any extension stripped, so
        ' the caption still names the program.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", ApplicationTitle)
        ' 初始化其他文本
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
