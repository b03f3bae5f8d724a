Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' Base form must exist before InitializeComponent sets its size and title.
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

End Class
