<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txt_username = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_password = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.but_send_zip_zip = New System.Windows.Forms.Button
        Me.txt_number = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_send_results = New System.Windows.Forms.TextBox
        Me.but_send_ds_str = New System.Windows.Forms.Button
        Me.but_send_ds_ds = New System.Windows.Forms.Button
        Me.but_send_str_ds = New System.Windows.Forms.Button
        Me.but_send_str_str = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.but_sent_ds_str = New System.Windows.Forms.Button
        Me.but_sent_ds_ds = New System.Windows.Forms.Button
        Me.but_sent_str_ds = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_sent_results = New System.Windows.Forms.TextBox
        Me.but_sent_str_str = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.but_reply_ds_str = New System.Windows.Forms.Button
        Me.but_reply_ds_ds = New System.Windows.Forms.Button
        Me.but_reply_str_ds = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_reply_results = New System.Windows.Forms.TextBox
        Me.but_reply_str_str = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt_credits_result = New System.Windows.Forms.TextBox
        Me.but_credits_ds = New System.Windows.Forms.Button
        Me.but_credits_str = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.but_shortcode_ds_str = New System.Windows.Forms.Button
        Me.but_shortcode_ds_ds = New System.Windows.Forms.Button
        Me.but_shortcode_str_ds = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_shortcode_result = New System.Windows.Forms.TextBox
        Me.but_shortcode_str_str = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.txt_shortcode_update_id = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.but_shortcode_update_ds_str = New System.Windows.Forms.Button
        Me.but_shortcode_update_ds_ds = New System.Windows.Forms.Button
        Me.but_shortcode_update_str_ds = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_shortcode_update_result = New System.Windows.Forms.TextBox
        Me.but_shortcode_update_str_str = New System.Windows.Forms.Button
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.but_shortcode_get_ds_str = New System.Windows.Forms.Button
        Me.but_shortcode_get_ds_ds = New System.Windows.Forms.Button
        Me.but_shortcode_get_str_ds = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.txt_shortcode_get_result = New System.Windows.Forms.TextBox
        Me.but_shortcode_get_str_str = New System.Windows.Forms.Button
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.but_groups_list_ds_str = New System.Windows.Forms.Button
        Me.but_groups_list_ds_ds = New System.Windows.Forms.Button
        Me.but_groups_list_str_ds = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.txt_groups_list_result = New System.Windows.Forms.TextBox
        Me.but_groups_list_str_str = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txt_username)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txt_password)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(949, 72)
        Me.Panel1.TabIndex = 14
        '
        'txt_username
        '
        Me.txt_username.Location = New System.Drawing.Point(68, 12)
        Me.txt_username.Name = "txt_username"
        Me.txt_username.Size = New System.Drawing.Size(100, 20)
        Me.txt_username.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Username"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Password"
        '
        'txt_password
        '
        Me.txt_password.Location = New System.Drawing.Point(68, 38)
        Me.txt_password.Name = "txt_password"
        Me.txt_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_password.Size = New System.Drawing.Size(100, 20)
        Me.txt_password.TabIndex = 11
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(0, 78)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(949, 491)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.but_send_zip_zip)
        Me.TabPage1.Controls.Add(Me.txt_number)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txt_send_results)
        Me.TabPage1.Controls.Add(Me.but_send_ds_str)
        Me.TabPage1.Controls.Add(Me.but_send_ds_ds)
        Me.TabPage1.Controls.Add(Me.but_send_str_ds)
        Me.TabPage1.Controls.Add(Me.but_send_str_str)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(941, 465)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Send data"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'but_send_zip_zip
        '
        Me.but_send_zip_zip.Location = New System.Drawing.Point(585, 32)
        Me.but_send_zip_zip.Name = "but_send_zip_zip"
        Me.but_send_zip_zip.Size = New System.Drawing.Size(138, 23)
        Me.but_send_zip_zip.TabIndex = 17
        Me.but_send_zip_zip.Text = "Send Zipped to Zipped"
        Me.but_send_zip_zip.UseVisualStyleBackColor = True
        '
        'txt_number
        '
        Me.txt_number.Location = New System.Drawing.Point(62, 6)
        Me.txt_number.Name = "txt_number"
        Me.txt_number.Size = New System.Drawing.Size(100, 20)
        Me.txt_number.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Number :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Result :"
        '
        'txt_send_results
        '
        Me.txt_send_results.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_send_results.Location = New System.Drawing.Point(6, 74)
        Me.txt_send_results.Multiline = True
        Me.txt_send_results.Name = "txt_send_results"
        Me.txt_send_results.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_send_results.Size = New System.Drawing.Size(927, 385)
        Me.txt_send_results.TabIndex = 14
        '
        'but_send_ds_str
        '
        Me.but_send_ds_str.Location = New System.Drawing.Point(441, 32)
        Me.but_send_ds_str.Name = "but_send_ds_str"
        Me.but_send_ds_str.Size = New System.Drawing.Size(138, 23)
        Me.but_send_ds_str.TabIndex = 13
        Me.but_send_ds_str.Text = "Send Dataset to String"
        Me.but_send_ds_str.UseVisualStyleBackColor = True
        '
        'but_send_ds_ds
        '
        Me.but_send_ds_ds.Location = New System.Drawing.Point(297, 32)
        Me.but_send_ds_ds.Name = "but_send_ds_ds"
        Me.but_send_ds_ds.Size = New System.Drawing.Size(138, 23)
        Me.but_send_ds_ds.TabIndex = 12
        Me.but_send_ds_ds.Text = "Send Dataset to Dataset"
        Me.but_send_ds_ds.UseVisualStyleBackColor = True
        '
        'but_send_str_ds
        '
        Me.but_send_str_ds.Location = New System.Drawing.Point(153, 32)
        Me.but_send_str_ds.Name = "but_send_str_ds"
        Me.but_send_str_ds.Size = New System.Drawing.Size(138, 23)
        Me.but_send_str_ds.TabIndex = 11
        Me.but_send_str_ds.Text = "Send String to Dataset"
        Me.but_send_str_ds.UseVisualStyleBackColor = True
        '
        'but_send_str_str
        '
        Me.but_send_str_str.Location = New System.Drawing.Point(9, 32)
        Me.but_send_str_str.Name = "but_send_str_str"
        Me.but_send_str_str.Size = New System.Drawing.Size(138, 23)
        Me.but_send_str_str.TabIndex = 10
        Me.but_send_str_str.Text = "Send String to String"
        Me.but_send_str_str.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.but_sent_ds_str)
        Me.TabPage2.Controls.Add(Me.but_sent_ds_ds)
        Me.TabPage2.Controls.Add(Me.but_sent_str_ds)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.txt_sent_results)
        Me.TabPage2.Controls.Add(Me.but_sent_str_str)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(941, 465)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Sent Data"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'but_sent_ds_str
        '
        Me.but_sent_ds_str.Location = New System.Drawing.Point(438, 6)
        Me.but_sent_ds_str.Name = "but_sent_ds_str"
        Me.but_sent_ds_str.Size = New System.Drawing.Size(138, 23)
        Me.but_sent_ds_str.TabIndex = 9
        Me.but_sent_ds_str.Text = "Sent Dataset to String"
        Me.but_sent_ds_str.UseVisualStyleBackColor = True
        '
        'but_sent_ds_ds
        '
        Me.but_sent_ds_ds.Location = New System.Drawing.Point(294, 6)
        Me.but_sent_ds_ds.Name = "but_sent_ds_ds"
        Me.but_sent_ds_ds.Size = New System.Drawing.Size(138, 23)
        Me.but_sent_ds_ds.TabIndex = 8
        Me.but_sent_ds_ds.Text = "Sent Dataset to Dataset"
        Me.but_sent_ds_ds.UseVisualStyleBackColor = True
        '
        'but_sent_str_ds
        '
        Me.but_sent_str_ds.Location = New System.Drawing.Point(150, 6)
        Me.but_sent_str_ds.Name = "but_sent_str_ds"
        Me.but_sent_str_ds.Size = New System.Drawing.Size(138, 23)
        Me.but_sent_str_ds.TabIndex = 7
        Me.but_sent_str_ds.Text = "Sent String to Dataset"
        Me.but_sent_str_ds.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Result :"
        '
        'txt_sent_results
        '
        Me.txt_sent_results.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_sent_results.Location = New System.Drawing.Point(6, 59)
        Me.txt_sent_results.Multiline = True
        Me.txt_sent_results.Name = "txt_sent_results"
        Me.txt_sent_results.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_sent_results.Size = New System.Drawing.Size(927, 400)
        Me.txt_sent_results.TabIndex = 5
        '
        'but_sent_str_str
        '
        Me.but_sent_str_str.Location = New System.Drawing.Point(6, 6)
        Me.but_sent_str_str.Name = "but_sent_str_str"
        Me.but_sent_str_str.Size = New System.Drawing.Size(138, 23)
        Me.but_sent_str_str.TabIndex = 4
        Me.but_sent_str_str.Text = "Sent String to String"
        Me.but_sent_str_str.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.but_reply_ds_str)
        Me.TabPage3.Controls.Add(Me.but_reply_ds_ds)
        Me.TabPage3.Controls.Add(Me.but_reply_str_ds)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.txt_reply_results)
        Me.TabPage3.Controls.Add(Me.but_reply_str_str)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(941, 465)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Reply Data"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'but_reply_ds_str
        '
        Me.but_reply_ds_str.Location = New System.Drawing.Point(438, 6)
        Me.but_reply_ds_str.Name = "but_reply_ds_str"
        Me.but_reply_ds_str.Size = New System.Drawing.Size(138, 23)
        Me.but_reply_ds_str.TabIndex = 19
        Me.but_reply_ds_str.Text = "Reply Dataset to String"
        Me.but_reply_ds_str.UseVisualStyleBackColor = True
        '
        'but_reply_ds_ds
        '
        Me.but_reply_ds_ds.Location = New System.Drawing.Point(294, 6)
        Me.but_reply_ds_ds.Name = "but_reply_ds_ds"
        Me.but_reply_ds_ds.Size = New System.Drawing.Size(138, 23)
        Me.but_reply_ds_ds.TabIndex = 18
        Me.but_reply_ds_ds.Text = "Reply Dataset to Dataset"
        Me.but_reply_ds_ds.UseVisualStyleBackColor = True
        '
        'but_reply_str_ds
        '
        Me.but_reply_str_ds.Location = New System.Drawing.Point(150, 6)
        Me.but_reply_str_ds.Name = "but_reply_str_ds"
        Me.but_reply_str_ds.Size = New System.Drawing.Size(138, 23)
        Me.but_reply_str_ds.TabIndex = 17
        Me.but_reply_str_ds.Text = "Reply String to Dataset"
        Me.but_reply_str_ds.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Result :"
        '
        'txt_reply_results
        '
        Me.txt_reply_results.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_reply_results.Location = New System.Drawing.Point(6, 58)
        Me.txt_reply_results.Multiline = True
        Me.txt_reply_results.Name = "txt_reply_results"
        Me.txt_reply_results.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_reply_results.Size = New System.Drawing.Size(927, 401)
        Me.txt_reply_results.TabIndex = 15
        '
        'but_reply_str_str
        '
        Me.but_reply_str_str.Location = New System.Drawing.Point(6, 6)
        Me.but_reply_str_str.Name = "but_reply_str_str"
        Me.but_reply_str_str.Size = New System.Drawing.Size(138, 23)
        Me.but_reply_str_str.TabIndex = 14
        Me.but_reply_str_str.Text = "Reply String to String"
        Me.but_reply_str_str.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.txt_credits_result)
        Me.TabPage4.Controls.Add(Me.but_credits_ds)
        Me.TabPage4.Controls.Add(Me.but_credits_str)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(941, 465)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Credits"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Result :"
        '
        'txt_credits_result
        '
        Me.txt_credits_result.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_credits_result.Location = New System.Drawing.Point(7, 48)
        Me.txt_credits_result.Multiline = True
        Me.txt_credits_result.Name = "txt_credits_result"
        Me.txt_credits_result.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_credits_result.Size = New System.Drawing.Size(927, 385)
        Me.txt_credits_result.TabIndex = 24
        '
        'but_credits_ds
        '
        Me.but_credits_ds.Location = New System.Drawing.Point(170, 6)
        Me.but_credits_ds.Name = "but_credits_ds"
        Me.but_credits_ds.Size = New System.Drawing.Size(156, 23)
        Me.but_credits_ds.TabIndex = 22
        Me.but_credits_ds.Text = "Credits Dataset"
        Me.but_credits_ds.UseVisualStyleBackColor = True
        '
        'but_credits_str
        '
        Me.but_credits_str.Location = New System.Drawing.Point(8, 6)
        Me.but_credits_str.Name = "but_credits_str"
        Me.but_credits_str.Size = New System.Drawing.Size(156, 23)
        Me.but_credits_str.TabIndex = 20
        Me.but_credits_str.Text = "Credits String"
        Me.but_credits_str.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.but_shortcode_ds_str)
        Me.TabPage5.Controls.Add(Me.but_shortcode_ds_ds)
        Me.TabPage5.Controls.Add(Me.but_shortcode_str_ds)
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.txt_shortcode_result)
        Me.TabPage5.Controls.Add(Me.but_shortcode_str_str)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(941, 465)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Shortcodes"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'but_shortcode_ds_str
        '
        Me.but_shortcode_ds_str.Location = New System.Drawing.Point(532, 6)
        Me.but_shortcode_ds_str.Name = "but_shortcode_ds_str"
        Me.but_shortcode_ds_str.Size = New System.Drawing.Size(169, 23)
        Me.but_shortcode_ds_str.TabIndex = 25
        Me.but_shortcode_ds_str.Text = "Shortcode Dataset to String"
        Me.but_shortcode_ds_str.UseVisualStyleBackColor = True
        '
        'but_shortcode_ds_ds
        '
        Me.but_shortcode_ds_ds.Location = New System.Drawing.Point(357, 6)
        Me.but_shortcode_ds_ds.Name = "but_shortcode_ds_ds"
        Me.but_shortcode_ds_ds.Size = New System.Drawing.Size(169, 23)
        Me.but_shortcode_ds_ds.TabIndex = 24
        Me.but_shortcode_ds_ds.Text = "Shortcode Dataset to Dataset"
        Me.but_shortcode_ds_ds.UseVisualStyleBackColor = True
        '
        'but_shortcode_str_ds
        '
        Me.but_shortcode_str_ds.Location = New System.Drawing.Point(182, 6)
        Me.but_shortcode_str_ds.Name = "but_shortcode_str_ds"
        Me.but_shortcode_str_ds.Size = New System.Drawing.Size(169, 23)
        Me.but_shortcode_str_ds.TabIndex = 23
        Me.but_shortcode_str_ds.Text = "Shortcode String to Dataset"
        Me.but_shortcode_str_ds.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Result :"
        '
        'txt_shortcode_result
        '
        Me.txt_shortcode_result.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_shortcode_result.Location = New System.Drawing.Point(7, 58)
        Me.txt_shortcode_result.Multiline = True
        Me.txt_shortcode_result.Name = "txt_shortcode_result"
        Me.txt_shortcode_result.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_shortcode_result.Size = New System.Drawing.Size(927, 401)
        Me.txt_shortcode_result.TabIndex = 21
        '
        'but_shortcode_str_str
        '
        Me.but_shortcode_str_str.Location = New System.Drawing.Point(7, 6)
        Me.but_shortcode_str_str.Name = "but_shortcode_str_str"
        Me.but_shortcode_str_str.Size = New System.Drawing.Size(169, 23)
        Me.but_shortcode_str_str.TabIndex = 20
        Me.but_shortcode_str_str.Text = "Shortcode String to String"
        Me.but_shortcode_str_str.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.txt_shortcode_update_id)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.but_shortcode_update_ds_str)
        Me.TabPage6.Controls.Add(Me.but_shortcode_update_ds_ds)
        Me.TabPage6.Controls.Add(Me.but_shortcode_update_str_ds)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.txt_shortcode_update_result)
        Me.TabPage6.Controls.Add(Me.but_shortcode_update_str_str)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(941, 465)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Shortcodes Update"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'txt_shortcode_update_id
        '
        Me.txt_shortcode_update_id.Location = New System.Drawing.Point(64, 6)
        Me.txt_shortcode_update_id.Name = "txt_shortcode_update_id"
        Me.txt_shortcode_update_id.Size = New System.Drawing.Size(100, 20)
        Me.txt_shortcode_update_id.TabIndex = 32
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 13)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "ID : "
        '
        'but_shortcode_update_ds_str
        '
        Me.but_shortcode_update_ds_str.Location = New System.Drawing.Point(616, 41)
        Me.but_shortcode_update_ds_str.Name = "but_shortcode_update_ds_str"
        Me.but_shortcode_update_ds_str.Size = New System.Drawing.Size(197, 23)
        Me.but_shortcode_update_ds_str.TabIndex = 31
        Me.but_shortcode_update_ds_str.Text = "Update Shortcode Dataset to String"
        Me.but_shortcode_update_ds_str.UseVisualStyleBackColor = True
        '
        'but_shortcode_update_ds_ds
        '
        Me.but_shortcode_update_ds_ds.Location = New System.Drawing.Point(413, 41)
        Me.but_shortcode_update_ds_ds.Name = "but_shortcode_update_ds_ds"
        Me.but_shortcode_update_ds_ds.Size = New System.Drawing.Size(197, 23)
        Me.but_shortcode_update_ds_ds.TabIndex = 30
        Me.but_shortcode_update_ds_ds.Text = "Update Shortcode Dataset to Dataset"
        Me.but_shortcode_update_ds_ds.UseVisualStyleBackColor = True
        '
        'but_shortcode_update_str_ds
        '
        Me.but_shortcode_update_str_ds.Location = New System.Drawing.Point(210, 41)
        Me.but_shortcode_update_str_ds.Name = "but_shortcode_update_str_ds"
        Me.but_shortcode_update_str_ds.Size = New System.Drawing.Size(197, 23)
        Me.but_shortcode_update_str_ds.TabIndex = 29
        Me.but_shortcode_update_str_ds.Text = "Update Shortcode String to Dataset"
        Me.but_shortcode_update_str_ds.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Result :"
        '
        'txt_shortcode_update_result
        '
        Me.txt_shortcode_update_result.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_shortcode_update_result.Location = New System.Drawing.Point(7, 83)
        Me.txt_shortcode_update_result.Multiline = True
        Me.txt_shortcode_update_result.Name = "txt_shortcode_update_result"
        Me.txt_shortcode_update_result.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_shortcode_update_result.Size = New System.Drawing.Size(927, 376)
        Me.txt_shortcode_update_result.TabIndex = 27
        '
        'but_shortcode_update_str_str
        '
        Me.but_shortcode_update_str_str.Location = New System.Drawing.Point(7, 41)
        Me.but_shortcode_update_str_str.Name = "but_shortcode_update_str_str"
        Me.but_shortcode_update_str_str.Size = New System.Drawing.Size(197, 23)
        Me.but_shortcode_update_str_str.TabIndex = 26
        Me.but_shortcode_update_str_str.Text = "Update Shortcode String to String"
        Me.but_shortcode_update_str_str.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.but_shortcode_get_ds_str)
        Me.TabPage7.Controls.Add(Me.but_shortcode_get_ds_ds)
        Me.TabPage7.Controls.Add(Me.but_shortcode_get_str_ds)
        Me.TabPage7.Controls.Add(Me.Label11)
        Me.TabPage7.Controls.Add(Me.txt_shortcode_get_result)
        Me.TabPage7.Controls.Add(Me.but_shortcode_get_str_str)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(941, 465)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Shortcodes Retrieve"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'but_shortcode_get_ds_str
        '
        Me.but_shortcode_get_ds_str.Location = New System.Drawing.Point(577, 6)
        Me.but_shortcode_get_ds_str.Name = "but_shortcode_get_ds_str"
        Me.but_shortcode_get_ds_str.Size = New System.Drawing.Size(184, 23)
        Me.but_shortcode_get_ds_str.TabIndex = 31
        Me.but_shortcode_get_ds_str.Text = "Shortcode Get Dataset to String"
        Me.but_shortcode_get_ds_str.UseVisualStyleBackColor = True
        '
        'but_shortcode_get_ds_ds
        '
        Me.but_shortcode_get_ds_ds.Location = New System.Drawing.Point(387, 6)
        Me.but_shortcode_get_ds_ds.Name = "but_shortcode_get_ds_ds"
        Me.but_shortcode_get_ds_ds.Size = New System.Drawing.Size(184, 23)
        Me.but_shortcode_get_ds_ds.TabIndex = 30
        Me.but_shortcode_get_ds_ds.Text = "Shortcode Get Dataset to Dataset"
        Me.but_shortcode_get_ds_ds.UseVisualStyleBackColor = True
        '
        'but_shortcode_get_str_ds
        '
        Me.but_shortcode_get_str_ds.Location = New System.Drawing.Point(197, 6)
        Me.but_shortcode_get_str_ds.Name = "but_shortcode_get_str_ds"
        Me.but_shortcode_get_str_ds.Size = New System.Drawing.Size(184, 23)
        Me.but_shortcode_get_str_ds.TabIndex = 29
        Me.but_shortcode_get_str_ds.Text = "Shortcode Get String to Dataset"
        Me.but_shortcode_get_str_ds.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Result :"
        '
        'txt_shortcode_get_result
        '
        Me.txt_shortcode_get_result.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_shortcode_get_result.Location = New System.Drawing.Point(7, 58)
        Me.txt_shortcode_get_result.Multiline = True
        Me.txt_shortcode_get_result.Name = "txt_shortcode_get_result"
        Me.txt_shortcode_get_result.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_shortcode_get_result.Size = New System.Drawing.Size(927, 401)
        Me.txt_shortcode_get_result.TabIndex = 27
        '
        'but_shortcode_get_str_str
        '
        Me.but_shortcode_get_str_str.Location = New System.Drawing.Point(7, 6)
        Me.but_shortcode_get_str_str.Name = "but_shortcode_get_str_str"
        Me.but_shortcode_get_str_str.Size = New System.Drawing.Size(184, 23)
        Me.but_shortcode_get_str_str.TabIndex = 26
        Me.but_shortcode_get_str_str.Text = "Shortcode Get String to String"
        Me.but_shortcode_get_str_str.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.but_groups_list_ds_str)
        Me.TabPage8.Controls.Add(Me.but_groups_list_ds_ds)
        Me.TabPage8.Controls.Add(Me.but_groups_list_str_ds)
        Me.TabPage8.Controls.Add(Me.Label12)
        Me.TabPage8.Controls.Add(Me.txt_groups_list_result)
        Me.TabPage8.Controls.Add(Me.but_groups_list_str_str)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(941, 465)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Groups List"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'but_groups_list_ds_str
        '
        Me.but_groups_list_ds_str.Location = New System.Drawing.Point(577, 6)
        Me.but_groups_list_ds_str.Name = "but_groups_list_ds_str"
        Me.but_groups_list_ds_str.Size = New System.Drawing.Size(184, 23)
        Me.but_groups_list_ds_str.TabIndex = 37
        Me.but_groups_list_ds_str.Text = "Groups List Dataset to String"
        Me.but_groups_list_ds_str.UseVisualStyleBackColor = True
        '
        'but_groups_list_ds_ds
        '
        Me.but_groups_list_ds_ds.Location = New System.Drawing.Point(387, 6)
        Me.but_groups_list_ds_ds.Name = "but_groups_list_ds_ds"
        Me.but_groups_list_ds_ds.Size = New System.Drawing.Size(184, 23)
        Me.but_groups_list_ds_ds.TabIndex = 36
        Me.but_groups_list_ds_ds.Text = "Groups List Dataset to Dataset"
        Me.but_groups_list_ds_ds.UseVisualStyleBackColor = True
        '
        'but_groups_list_str_ds
        '
        Me.but_groups_list_str_ds.Location = New System.Drawing.Point(197, 6)
        Me.but_groups_list_str_ds.Name = "but_groups_list_str_ds"
        Me.but_groups_list_str_ds.Size = New System.Drawing.Size(184, 23)
        Me.but_groups_list_str_ds.TabIndex = 35
        Me.but_groups_list_str_ds.Text = "Groups List String to Dataset"
        Me.but_groups_list_str_ds.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Result :"
        '
        'txt_groups_list_result
        '
        Me.txt_groups_list_result.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_groups_list_result.Location = New System.Drawing.Point(7, 58)
        Me.txt_groups_list_result.Multiline = True
        Me.txt_groups_list_result.Name = "txt_groups_list_result"
        Me.txt_groups_list_result.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt_groups_list_result.Size = New System.Drawing.Size(927, 401)
        Me.txt_groups_list_result.TabIndex = 33
        '
        'but_groups_list_str_str
        '
        Me.but_groups_list_str_str.Location = New System.Drawing.Point(7, 6)
        Me.but_groups_list_str_str.Name = "but_groups_list_str_str"
        Me.but_groups_list_str_str.Size = New System.Drawing.Size(184, 23)
        Me.but_groups_list_str_str.TabIndex = 32
        Me.but_groups_list_str_str.Text = "Groups List String to String"
        Me.but_groups_list_str_str.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(949, 571)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_sent_results As System.Windows.Forms.TextBox
    Friend WithEvents but_sent_str_str As System.Windows.Forms.Button
    Friend WithEvents but_sent_str_ds As System.Windows.Forms.Button
    Friend WithEvents but_sent_ds_ds As System.Windows.Forms.Button
    Friend WithEvents but_sent_ds_str As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents but_reply_ds_str As System.Windows.Forms.Button
    Friend WithEvents but_reply_ds_ds As System.Windows.Forms.Button
    Friend WithEvents but_reply_str_ds As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_reply_results As System.Windows.Forms.TextBox
    Friend WithEvents but_reply_str_str As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_password As System.Windows.Forms.TextBox
    Friend WithEvents txt_username As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents but_send_ds_str As System.Windows.Forms.Button
    Friend WithEvents but_send_ds_ds As System.Windows.Forms.Button
    Friend WithEvents but_send_str_ds As System.Windows.Forms.Button
    Friend WithEvents but_send_str_str As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_send_results As System.Windows.Forms.TextBox
    Friend WithEvents txt_number As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents but_credits_ds As System.Windows.Forms.Button
    Friend WithEvents but_credits_str As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_credits_result As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents but_shortcode_ds_str As System.Windows.Forms.Button
    Friend WithEvents but_shortcode_ds_ds As System.Windows.Forms.Button
    Friend WithEvents but_shortcode_str_ds As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_shortcode_result As System.Windows.Forms.TextBox
    Friend WithEvents but_shortcode_str_str As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents but_shortcode_update_ds_str As System.Windows.Forms.Button
    Friend WithEvents but_shortcode_update_ds_ds As System.Windows.Forms.Button
    Friend WithEvents but_shortcode_update_str_ds As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_shortcode_update_result As System.Windows.Forms.TextBox
    Friend WithEvents but_shortcode_update_str_str As System.Windows.Forms.Button
    Friend WithEvents txt_shortcode_update_id As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents but_send_zip_zip As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents but_shortcode_get_ds_str As System.Windows.Forms.Button
    Friend WithEvents but_shortcode_get_ds_ds As System.Windows.Forms.Button
    Friend WithEvents but_shortcode_get_str_ds As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_shortcode_get_result As System.Windows.Forms.TextBox
    Friend WithEvents but_shortcode_get_str_str As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents but_groups_list_ds_str As System.Windows.Forms.Button
    Friend WithEvents but_groups_list_ds_ds As System.Windows.Forms.Button
    Friend WithEvents but_groups_list_str_ds As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_groups_list_result As System.Windows.Forms.TextBox
    Friend WithEvents but_groups_list_str_str As System.Windows.Forms.Button

End Class
