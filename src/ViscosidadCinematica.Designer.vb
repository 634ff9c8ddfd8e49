<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViscosidadCinematica
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Vcinematica = New System.Windows.Forms.TextBox()
        Me.UdsVcinematica = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cinematic Viscosity"
        '
        'Vcinematica
        '
        Me.Vcinematica.Location = New System.Drawing.Point(120, 22)
        Me.Vcinematica.Name = "Vcinematica"
        Me.Vcinematica.Size = New System.Drawing.Size(98, 20)
        Me.Vcinematica.TabIndex = 1
        '
        'UdsVcinematica
        '
        Me.UdsVcinematica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UdsVcinematica.FormattingEnabled = True
        Me.UdsVcinematica.Items.AddRange(New Object() {"m2/s", "cSt"})
        Me.UdsVcinematica.Location = New System.Drawing.Point(224, 22)
        Me.UdsVcinematica.Name = "UdsVcinematica"
        Me.UdsVcinematica.Size = New System.Drawing.Size(70, 21)
        Me.UdsVcinematica.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(96, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 32)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Accept"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ViscosidadCinematica
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(318, 110)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.UdsVcinematica)
        Me.Controls.Add(Me.Vcinematica)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ViscosidadCinematica"
        Me.Text = "Cinematic Viscosity"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Vcinematica As System.Windows.Forms.TextBox
    Friend WithEvents UdsVcinematica As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
