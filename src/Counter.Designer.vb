<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Counter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Counter))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CounterIVs = New System.Windows.Forms.TextBox()
        Me.FailIVs = New System.Windows.Forms.Button()
        Me.FailNature = New System.Windows.Forms.Button()
        Me.CounterNature = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FailFainted = New System.Windows.Forms.Button()
        Me.CounterFainted = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FailWhitedOut = New System.Windows.Forms.Button()
        Me.CounterWhitedOut = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FailShiny = New System.Windows.Forms.Button()
        Me.CounterShiny = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LegendaryList = New System.Windows.Forms.ComboBox()
        Me.TotalFails = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ResetCounter = New System.Windows.Forms.Button()
        Me.Loading = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(50, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 20)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Bad IVs"
        '
        'CounterIVs
        '
        Me.CounterIVs.BackColor = System.Drawing.Color.White
        Me.CounterIVs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterIVs.Location = New System.Drawing.Point(129, 64)
        Me.CounterIVs.Name = "CounterIVs"
        Me.CounterIVs.ReadOnly = True
        Me.CounterIVs.Size = New System.Drawing.Size(100, 22)
        Me.CounterIVs.TabIndex = 5
        Me.CounterIVs.TabStop = False
        Me.CounterIVs.Text = "0"
        '
        'FailIVs
        '
        Me.FailIVs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FailIVs.Location = New System.Drawing.Point(235, 61)
        Me.FailIVs.Name = "FailIVs"
        Me.FailIVs.Size = New System.Drawing.Size(75, 23)
        Me.FailIVs.TabIndex = 0
        Me.FailIVs.Text = "(&1) Fail"
        Me.FailIVs.UseVisualStyleBackColor = True
        '
        'FailNature
        '
        Me.FailNature.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FailNature.Location = New System.Drawing.Point(235, 90)
        Me.FailNature.Name = "FailNature"
        Me.FailNature.Size = New System.Drawing.Size(75, 23)
        Me.FailNature.TabIndex = 1
        Me.FailNature.Text = "(&2) Fail"
        Me.FailNature.UseVisualStyleBackColor = True
        '
        'CounterNature
        '
        Me.CounterNature.BackColor = System.Drawing.Color.White
        Me.CounterNature.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterNature.Location = New System.Drawing.Point(129, 92)
        Me.CounterNature.Name = "CounterNature"
        Me.CounterNature.ReadOnly = True
        Me.CounterNature.Size = New System.Drawing.Size(100, 22)
        Me.CounterNature.TabIndex = 6
        Me.CounterNature.TabStop = False
        Me.CounterNature.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(23, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Bad Nature"
        '
        'FailFainted
        '
        Me.FailFainted.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FailFainted.Location = New System.Drawing.Point(235, 119)
        Me.FailFainted.Name = "FailFainted"
        Me.FailFainted.Size = New System.Drawing.Size(75, 23)
        Me.FailFainted.TabIndex = 2
        Me.FailFainted.Text = "(&3) Fail"
        Me.FailFainted.UseVisualStyleBackColor = True
        '
        'CounterFainted
        '
        Me.CounterFainted.BackColor = System.Drawing.Color.White
        Me.CounterFainted.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterFainted.Location = New System.Drawing.Point(129, 120)
        Me.CounterFainted.Name = "CounterFainted"
        Me.CounterFainted.ReadOnly = True
        Me.CounterFainted.Size = New System.Drawing.Size(100, 22)
        Me.CounterFainted.TabIndex = 7
        Me.CounterFainted.TabStop = False
        Me.CounterFainted.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(53, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 20)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Fainted"
        '
        'FailWhitedOut
        '
        Me.FailWhitedOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FailWhitedOut.Location = New System.Drawing.Point(235, 148)
        Me.FailWhitedOut.Name = "FailWhitedOut"
        Me.FailWhitedOut.Size = New System.Drawing.Size(75, 23)
        Me.FailWhitedOut.TabIndex = 3
        Me.FailWhitedOut.Text = "(&4) Fail"
        Me.FailWhitedOut.UseVisualStyleBackColor = True
        '
        'CounterWhitedOut
        '
        Me.CounterWhitedOut.BackColor = System.Drawing.Color.White
        Me.CounterWhitedOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterWhitedOut.Location = New System.Drawing.Point(129, 149)
        Me.CounterWhitedOut.Name = "CounterWhitedOut"
        Me.CounterWhitedOut.ReadOnly = True
        Me.CounterWhitedOut.Size = New System.Drawing.Size(100, 22)
        Me.CounterWhitedOut.TabIndex = 8
        Me.CounterWhitedOut.TabStop = False
        Me.CounterWhitedOut.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(24, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 20)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Whited Out"
        '
        'FailShiny
        '
        Me.FailShiny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FailShiny.Location = New System.Drawing.Point(235, 177)
        Me.FailShiny.Name = "FailShiny"
        Me.FailShiny.Size = New System.Drawing.Size(75, 23)
        Me.FailShiny.TabIndex = 4
        Me.FailShiny.Text = "(&5) Fail"
        Me.FailShiny.UseVisualStyleBackColor = True
        '
        'CounterShiny
        '
        Me.CounterShiny.BackColor = System.Drawing.Color.White
        Me.CounterShiny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounterShiny.Location = New System.Drawing.Point(129, 178)
        Me.CounterShiny.Name = "CounterShiny"
        Me.CounterShiny.ReadOnly = True
        Me.CounterShiny.Size = New System.Drawing.Size(100, 22)
        Me.CounterShiny.TabIndex = 9
        Me.CounterShiny.TabStop = False
        Me.CounterShiny.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(37, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 20)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Not Shiny"
        '
        'LegendaryList
        '
        Me.LegendaryList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LegendaryList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LegendaryList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LegendaryList.FormattingEnabled = True
        Me.LegendaryList.Items.AddRange(New Object() {"Articuno", "Zapdos", "Moltres", "Mewtwo", "Mew", "Raikou", "Entei", "Suicune", "Lugia", "Ho-Oh", "Celebi", "Regirock", "Regice", "Registeel", "Latias", "Latios", "Kyogre", "Groudon", "Rayquaza", "Jirachi", "Deoxys", "Uxie", "Mesprit", "Azelf", "Dialga", "Palkia", "Heatran", "Regigigas", "Giratina", "Cresselia", "Phione", "Manaphy", "Darkrai", "Shaymin", "Arceus", "Victini", "Cobalion", "Terrakion", "Virizion", "Tornadus", "Thundurus", "Reshiram", "Zekrom", "Landorus", "Kyurem", "Keldeo", "Meloetta", "Genesect", "Xerneas", "Yveltal", "Zygarde", "Diancie"})
        Me.LegendaryList.Location = New System.Drawing.Point(108, 12)
        Me.LegendaryList.Name = "LegendaryList"
        Me.LegendaryList.Size = New System.Drawing.Size(135, 24)
        Me.LegendaryList.TabIndex = 15
        '
        'TotalFails
        '
        Me.TotalFails.BackColor = System.Drawing.Color.White
        Me.TotalFails.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalFails.Location = New System.Drawing.Point(129, 206)
        Me.TotalFails.Name = "TotalFails"
        Me.TotalFails.ReadOnly = True
        Me.TotalFails.Size = New System.Drawing.Size(100, 22)
        Me.TotalFails.TabIndex = 16
        Me.TotalFails.TabStop = False
        Me.TotalFails.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(74, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 20)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Total"
        '
        'ResetCounter
        '
        Me.ResetCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetCounter.Location = New System.Drawing.Point(235, 206)
        Me.ResetCounter.Name = "ResetCounter"
        Me.ResetCounter.Size = New System.Drawing.Size(75, 23)
        Me.ResetCounter.TabIndex = 18
        Me.ResetCounter.Text = "Reset"
        Me.ResetCounter.UseVisualStyleBackColor = True
        '
        'Loading
        '
        Me.Loading.BackColor = System.Drawing.Color.White
        Me.Loading.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loading.Location = New System.Drawing.Point(0, 231)
        Me.Loading.Name = "Loading"
        Me.Loading.ReadOnly = True
        Me.Loading.Size = New System.Drawing.Size(19, 22)
        Me.Loading.TabIndex = 19
        Me.Loading.TabStop = False
        Me.Loading.Text = "False"
        Me.Loading.Visible = False
        '
        'Counter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(334, 262)
        Me.Controls.Add(Me.Loading)
        Me.Controls.Add(Me.ResetCounter)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TotalFails)
        Me.Controls.Add(Me.LegendaryList)
        Me.Controls.Add(Me.FailShiny)
        Me.Controls.Add(Me.CounterShiny)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.FailWhitedOut)
        Me.Controls.Add(Me.CounterWhitedOut)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.FailFainted)
        Me.Controls.Add(Me.CounterFainted)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.FailNature)
        Me.Controls.Add(Me.CounterNature)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FailIVs)
        Me.Controls.Add(Me.CounterIVs)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Counter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pokemon Legendary Fail Counter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CounterIVs As System.Windows.Forms.TextBox
    Friend WithEvents FailIVs As System.Windows.Forms.Button
    Friend WithEvents FailNature As System.Windows.Forms.Button
    Friend WithEvents CounterNature As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FailFainted As System.Windows.Forms.Button
    Friend WithEvents CounterFainted As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FailWhitedOut As System.Windows.Forms.Button
    Friend WithEvents CounterWhitedOut As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FailShiny As System.Windows.Forms.Button
    Friend WithEvents CounterShiny As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LegendaryList As System.Windows.Forms.ComboBox
    Friend WithEvents TotalFails As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ResetCounter As System.Windows.Forms.Button
    Friend WithEvents Loading As System.Windows.Forms.TextBox
End Class
