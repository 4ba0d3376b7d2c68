<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_NewUserData
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelEtiName = New System.Windows.Forms.Label()
        Me.LabelEtiEmail = New System.Windows.Forms.Label()
        Me.LabelName = New System.Windows.Forms.Label()
        Me.LabelEmail = New System.Windows.Forms.Label()
        Me.CheckBoxSelectedItem = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'LabelEtiName
        '
        Me.LabelEtiName.AutoSize = True
        Me.LabelEtiName.BackColor = System.Drawing.Color.Transparent
        Me.LabelEtiName.Location = New System.Drawing.Point(22, 1)
        Me.LabelEtiName.Name = "LabelEtiName"
        Me.LabelEtiName.Size = New System.Drawing.Size(47, 13)
        Me.LabelEtiName.TabIndex = 0
        Me.LabelEtiName.Text = "Nombre:"
        '
        'LabelEtiEmail
        '
        Me.LabelEtiEmail.AutoSize = True
        Me.LabelEtiEmail.BackColor = System.Drawing.Color.Transparent
        Me.LabelEtiEmail.Location = New System.Drawing.Point(208, 1)
        Me.LabelEtiEmail.Name = "LabelEtiEmail"
        Me.LabelEtiEmail.Size = New System.Drawing.Size(41, 13)
        Me.LabelEtiEmail.TabIndex = 1
        Me.LabelEtiEmail.Text = "E-mail: "
        '
        'LabelName
        '
        Me.LabelName.AutoSize = True
        Me.LabelName.ForeColor = System.Drawing.Color.DodgerBlue
        Me.LabelName.Location = New System.Drawing.Point(75, 1)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(93, 13)
        Me.LabelName.TabIndex = 2
        Me.LabelName.Text = "Leonardo D'avinci"
        '
        'LabelEmail
        '
        Me.LabelEmail.AutoSize = True
        Me.LabelEmail.ForeColor = System.Drawing.Color.DodgerBlue
        Me.LabelEmail.Location = New System.Drawing.Point(255, 1)
        Me.LabelEmail.Name = "LabelEmail"
        Me.LabelEmail.Size = New System.Drawing.Size(110, 13)
        Me.LabelEmail.TabIndex = 3
        Me.LabelEmail.Text = "contacto@correo.example"
        '
        'CheckBoxSelectedItem
        '
        Me.CheckBoxSelectedItem.AutoSize = True
        Me.CheckBoxSelectedItem.Location = New System.Drawing.Point(1, 1)
        Me.CheckBoxSelectedItem.Name = "CheckBoxSelectedItem"
        Me.CheckBoxSelectedItem.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxSelectedItem.TabIndex = 4
        Me.CheckBoxSelectedItem.UseVisualStyleBackColor = True
        '
        'UC_NewUserData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Controls.Add(Me.CheckBoxSelectedItem)
        Me.Controls.Add(Me.LabelEmail)
        Me.Controls.Add(Me.LabelName)
        Me.Controls.Add(Me.LabelEtiEmail)
        Me.Controls.Add(Me.LabelEtiName)
        Me.Name = "UC_NewUserData"
        Me.Size = New System.Drawing.Size(591, 15)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelEtiName As System.Windows.Forms.Label
    Friend WithEvents LabelEtiEmail As System.Windows.Forms.Label
    Public WithEvents LabelName As System.Windows.Forms.Label
    Public WithEvents LabelEmail As System.Windows.Forms.Label
    Public WithEvents CheckBoxSelectedItem As System.Windows.Forms.CheckBox

End Class
