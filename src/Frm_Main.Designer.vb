<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Main))
        Me.l_message = New System.Windows.Forms.Label
        Me.btn_Start = New System.Windows.Forms.Button
        Me.dgv = New System.Windows.Forms.DataGridView
        Me.l_error = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.l_ver = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.l_path = New System.Windows.Forms.Label
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'l_message
        '
        Me.l_message.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_message.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.l_message.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l_message.Location = New System.Drawing.Point(0, 0)
        Me.l_message.Name = "l_message"
        Me.l_message.Size = New System.Drawing.Size(844, 32)
        Me.l_message.TabIndex = 1
        Me.l_message.Text = "برای بروزرسانی برنامه ابتدا برنامه # را ببندید و سپس دکمه شروع رو فشار دهید."
        Me.l_message.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l_message.UseCompatibleTextRendering = True
        '
        'btn_Start
        '
        Me.btn_Start.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Start.Location = New System.Drawing.Point(268, 132)
        Me.btn_Start.Name = "btn_Start"
        Me.btn_Start.Size = New System.Drawing.Size(299, 58)
        Me.btn_Start.TabIndex = 2
        Me.btn_Start.Text = "شروع بروز رسانی"
        Me.btn_Start.UseCompatibleTextRendering = True
        Me.btn_Start.UseVisualStyleBackColor = True
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.AllowUserToDeleteRows = False
        Me.dgv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv.Location = New System.Drawing.Point(0, 196)
        Me.dgv.Name = "dgv"
        Me.dgv.ReadOnly = True
        Me.dgv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dgv.Size = New System.Drawing.Size(844, 227)
        Me.dgv.TabIndex = 3
        '
        'l_error
        '
        Me.l_error.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l_error.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l_error.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.l_error.Location = New System.Drawing.Point(0, 423)
        Me.l_error.Name = "l_error"
        Me.l_error.Size = New System.Drawing.Size(844, 24)
        Me.l_error.TabIndex = 4
        Me.l_error.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.l_error.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(368, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(37, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Ver :"
        '
        'l_ver
        '
        Me.l_ver.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_ver.AutoSize = True
        Me.l_ver.Location = New System.Drawing.Point(402, 34)
        Me.l_ver.Name = "l_ver"
        Me.l_ver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.l_ver.Size = New System.Drawing.Size(12, 16)
        Me.l_ver.TabIndex = 6
        Me.l_ver.Text = "."
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(62, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(703, 24)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "نکته مهم : قبل از بروز رسانی مطمئن شوید نرم افزار WinRar بر روی سیستم شما نصب با" & _
            "شد ."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(631, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(201, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "مسیر ذخیره فایل های دانلود شده :"
        '
        'l_path
        '
        Me.l_path.AutoSize = True
        Me.l_path.Location = New System.Drawing.Point(12, 103)
        Me.l_path.Name = "l_path"
        Me.l_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.l_path.Size = New System.Drawing.Size(12, 16)
        Me.l_path.TabIndex = 10
        Me.l_path.Text = "."
        '
        'Frm_Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(844, 447)
        Me.Controls.Add(Me.l_path)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.l_ver)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.l_error)
        Me.Controls.Add(Me.dgv)
        Me.Controls.Add(Me.btn_Start)
        Me.Controls.Add(Me.l_message)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Frm_Main"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بروز رسانی برنامه - دفتر امور روستایی"
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents l_message As System.Windows.Forms.Label
    Friend WithEvents btn_Start As System.Windows.Forms.Button
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents l_error As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents l_ver As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents l_path As System.Windows.Forms.Label

End Class
