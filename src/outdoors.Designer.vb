<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class outdoors
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(outdoors))
        WebView_Admin = New Microsoft.Web.WebView2.WinForms.WebView2()
        TabControl1 = New TabControl()
        TabPage1 = New TabPage()
        BtnRefresh = New Button()
        TabPage2 = New TabPage()
        WebView_Website = New Microsoft.Web.WebView2.WinForms.WebView2()
        Button1 = New Button()
        CType(WebView_Admin, ComponentModel.ISupportInitialize).BeginInit()
        TabControl1.SuspendLayout()
        TabPage1.SuspendLayout()
        TabPage2.SuspendLayout()
        CType(WebView_Website, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' WebView_Admin
        ' 
        WebView_Admin.AllowExternalDrop = True
        WebView_Admin.CreationProperties = Nothing
        WebView_Admin.DefaultBackgroundColor = Color.White
        WebView_Admin.Dock = DockStyle.Fill
        WebView_Admin.Location = New Point(3, 3)
        WebView_Admin.Name = "WebView_Admin"
        WebView_Admin.Size = New Size(1278, 866)
        WebView_Admin.TabIndex = 0
        WebView_Admin.ZoomFactor = 1R
        ' 
        ' TabControl1
        ' 
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Dock = DockStyle.Fill
        TabControl1.Location = New Point(0, 0)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New Size(1292, 900)
        TabControl1.TabIndex = 1
        ' 
        ' TabPage1
        ' 
        TabPage1.Controls.Add(WebView_Admin)
        TabPage1.Controls.Add(BtnRefresh)
        TabPage1.Location = New Point(4, 24)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New Padding(3)
        TabPage1.Size = New Size(1284, 872)
        TabPage1.TabIndex = 0
        TabPage1.Text = "Admin Panel"
        TabPage1.UseVisualStyleBackColor = True
        ' 
        ' BtnRefresh
        ' 
        BtnRefresh.Dock = DockStyle.Top
        BtnRefresh.Location = New Point(3, 3)
        BtnRefresh.Name = "BtnRefresh"
        BtnRefresh.Size = New Size(1278, 23)
        BtnRefresh.TabIndex = 2
        BtnRefresh.Text = "Refresh"
        BtnRefresh.UseVisualStyleBackColor = True
        ' 
        ' TabPage2
        ' 
        TabPage2.Controls.Add(WebView_Website)
        TabPage2.Controls.Add(Button1)
        TabPage2.Location = New Point(4, 24)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New Padding(3)
        TabPage2.Size = New Size(1284, 872)
        TabPage2.TabIndex = 1
        TabPage2.Text = "Preview Website"
        TabPage2.UseVisualStyleBackColor = True
        ' 
        ' WebView_Website
        ' 
        WebView_Website.AllowExternalDrop = True
        WebView_Website.CreationProperties = Nothing
        WebView_Website.DefaultBackgroundColor = Color.White
        WebView_Website.Dock = DockStyle.Fill
        WebView_Website.Location = New Point(3, 26)
        WebView_Website.Name = "WebView_Website"
        WebView_Website.Size = New Size(1278, 843)
        WebView_Website.TabIndex = 4
        WebView_Website.ZoomFactor = 1R
        ' 
        ' Button1
        ' 
        Button1.Dock = DockStyle.Top
        Button1.Location = New Point(3, 3)
        Button1.Name = "Button1"
        Button1.Size = New Size(1278, 23)
        Button1.TabIndex = 3
        Button1.Text = "Refresh"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' outdoors
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1292, 900)
        Controls.Add(TabControl1)
        Font = New Font("Segoe UI", 9F)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "outdoors"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Trailhead Gear Shop"
        CType(WebView_Admin, ComponentModel.ISupportInitialize).EndInit()
        TabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        TabPage2.ResumeLayout(False)
        CType(WebView_Website, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub
    Friend WithEvents WebView_Admin As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents BtnRefresh As Button
    Friend WithEvents WebView_Website As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents Button1 As Button
End Class
