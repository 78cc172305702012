<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_600Oto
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
        Me.List_Cau = New System.Windows.Forms.ListBox()
        Me.pic_CauHoi = New System.Windows.Forms.PictureBox()
        Me.Lab_DapAn = New System.Windows.Forms.Label()
        CType(Me.pic_CauHoi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'List_Cau
        '
        Me.List_Cau.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List_Cau.Location = New System.Drawing.Point(8, 8)
        Me.List_Cau.Name = "List_Cau"
        Me.List_Cau.Size = New System.Drawing.Size(80, 574)
        Me.List_Cau.TabIndex = 0
        '
        'pic_CauHoi
        '
        Me.pic_CauHoi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_CauHoi.Location = New System.Drawing.Point(96, 8)
        Me.pic_CauHoi.Name = "pic_CauHoi"
        Me.pic_CauHoi.Size = New System.Drawing.Size(680, 532)
        Me.pic_CauHoi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_CauHoi.TabIndex = 1
        Me.pic_CauHoi.TabStop = False
        '
        'Lab_DapAn
        '
        Me.Lab_DapAn.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_DapAn.ForeColor = System.Drawing.Color.Blue
        Me.Lab_DapAn.Location = New System.Drawing.Point(96, 548)
        Me.Lab_DapAn.Name = "Lab_DapAn"
        Me.Lab_DapAn.Size = New System.Drawing.Size(680, 34)
        Me.Lab_DapAn.TabIndex = 2
        Me.Lab_DapAn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_600Oto
        '
        Me.ClientSize = New System.Drawing.Size(784, 590)
        Me.Controls.Add(Me.Lab_DapAn)
        Me.Controls.Add(Me.pic_CauHoi)
        Me.Controls.Add(Me.List_Cau)
        Me.Name = "frm_600Oto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.pic_CauHoi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents List_Cau As System.Windows.Forms.ListBox
    Friend WithEvents pic_CauHoi As System.Windows.Forms.PictureBox
    Friend WithEvents Lab_DapAn As System.Windows.Forms.Label
End Class
