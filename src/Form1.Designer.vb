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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.NameK = New System.Windows.Forms.TextBox
        Me.Tedad = New System.Windows.Forms.TextBox
        Me.Vahed = New System.Windows.Forms.TextBox
        Me.Fi = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DBDataSet2 = New Factor.DBDataSet2
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(480, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "نام کالا"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(480, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "تعداد"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(480, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "واحد"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(480, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "فی"
        '
        'NameK
        '
        Me.NameK.Location = New System.Drawing.Point(280, 12)
        Me.NameK.MaxLength = 50
        Me.NameK.Name = "NameK"
        Me.NameK.Size = New System.Drawing.Size(190, 20)
        Me.NameK.TabIndex = 0
        '
        'Tedad
        '
        Me.Tedad.Location = New System.Drawing.Point(280, 42)
        Me.Tedad.MaxLength = 50
        Me.Tedad.Name = "Tedad"
        Me.Tedad.Size = New System.Drawing.Size(190, 20)
        Me.Tedad.TabIndex = 1
        '
        'Vahed
        '
        Me.Vahed.Location = New System.Drawing.Point(280, 72)
        Me.Vahed.MaxLength = 50
        Me.Vahed.Name = "Vahed"
        Me.Vahed.Size = New System.Drawing.Size(190, 20)
        Me.Vahed.TabIndex = 2
        '
        'Fi
        '
        Me.Fi.Location = New System.Drawing.Point(280, 102)
        Me.Fi.MaxLength = 50
        Me.Fi.Name = "Fi"
        Me.Fi.Size = New System.Drawing.Size(190, 20)
        Me.Fi.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Image = Global.Factor.My.Resources.Resources.action_add
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(140, 100)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 25)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "افزودن"
        '
        'Button2
        '
        Me.Button2.Image = Global.Factor.My.Resources.Resources.PrintHS
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(20, 100)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 25)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "چاپ"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.DataMember = "Factor2"
        Me.DataGridView1.DataSource = Me.DBDataSet2
        Me.DataGridView1.Location = New System.Drawing.Point(12, 140)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(536, 260)
        Me.DataGridView1.TabIndex = 6
        '
        'DBDataSet2
        '
        Me.DBDataSet2.DataSetName = "DBDataSet2"
        Me.DBDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 412)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Fi)
        Me.Controls.Add(Me.Vahed)
        Me.Controls.Add(Me.Tedad)
        Me.Controls.Add(Me.NameK)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "فاکتور"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NameK As System.Windows.Forms.TextBox
    Friend WithEvents Tedad As System.Windows.Forms.TextBox
    Friend WithEvents Vahed As System.Windows.Forms.TextBox
    Friend WithEvents Fi As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DBDataSet2 As Factor.DBDataSet2
End Class
