<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MForm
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
        Me.comboTables = New System.Windows.Forms.ComboBox()
        Me.bAdd = New System.Windows.Forms.Button()
        Me.bDelete = New System.Windows.Forms.Button()
        Me.lMovies = New System.Windows.Forms.ListView()
        Me.cTitle = New System.Windows.Forms.ColumnHeader()
        Me.cYear = New System.Windows.Forms.ColumnHeader()
        Me.cDirector = New System.Windows.Forms.ColumnHeader()
        Me.cGenre = New System.Windows.Forms.ColumnHeader()
        Me.cComments = New System.Windows.Forms.ColumnHeader()
        Me.cRating = New System.Windows.Forms.ColumnHeader()
        Me.cMovie = New System.Windows.Forms.ColumnHeader()
        Me.cPoster = New System.Windows.Forms.ColumnHeader()
        Me.infopanel = New System.Windows.Forms.Panel()
        Me.lEmpty = New System.Windows.Forms.Label()
        Me.infopanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'comboTables
        '
        Me.comboTables.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.comboTables.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboTables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.comboTables.ForeColor = System.Drawing.Color.White
        Me.comboTables.Items.AddRange(New Object() {"Collection", "Top 10", "Bottom 10"})
        Me.comboTables.Location = New System.Drawing.Point(12, 14)
        Me.comboTables.Name = "comboTables"
        Me.comboTables.Size = New System.Drawing.Size(200, 22)
        Me.comboTables.TabIndex = 0
        '
        'bAdd
        '
        Me.bAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bAdd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bAdd.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.bAdd.Location = New System.Drawing.Point(228, 12)
        Me.bAdd.Name = "bAdd"
        Me.bAdd.Size = New System.Drawing.Size(120, 27)
        Me.bAdd.TabIndex = 1
        Me.bAdd.Text = "Add New Movie"
        Me.bAdd.UseVisualStyleBackColor = False
        '
        'bDelete
        '
        Me.bDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bDelete.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.bDelete.Location = New System.Drawing.Point(354, 12)
        Me.bDelete.Name = "bDelete"
        Me.bDelete.Size = New System.Drawing.Size(108, 27)
        Me.bDelete.TabIndex = 2
        Me.bDelete.Text = "Delete"
        Me.bDelete.UseVisualStyleBackColor = False
        '
        'lMovies
        '
        Me.lMovies.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
                    Or System.Windows.Forms.AnchorStyles.Left)  _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lMovies.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lMovies.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.cTitle, Me.cYear, Me.cDirector, Me.cGenre, Me.cComments, Me.cRating, Me.cMovie, Me.cPoster})
        Me.lMovies.ForeColor = System.Drawing.Color.White
        Me.lMovies.FullRowSelect = True
        Me.lMovies.Location = New System.Drawing.Point(12, 50)
        Me.lMovies.Name = "lMovies"
        Me.lMovies.Size = New System.Drawing.Size(885, 460)
        Me.lMovies.TabIndex = 3
        Me.lMovies.UseCompatibleStateImageBehavior = False
        Me.lMovies.View = System.Windows.Forms.View.Details
        '
        'cTitle
        '
        Me.cTitle.Text = "Title"
        Me.cTitle.Width = 200
        '
        'cYear
        '
        Me.cYear.Text = "Year"
        Me.cYear.Width = 50
        '
        'cDirector
        '
        Me.cDirector.Text = "Director"
        Me.cDirector.Width = 120
        '
        'cGenre
        '
        Me.cGenre.Text = "Genre"
        Me.cGenre.Width = 90
        '
        'cComments
        '
        Me.cComments.Text = "Comments"
        Me.cComments.Width = 160
        '
        'cRating
        '
        Me.cRating.Text = "Rating"
        Me.cRating.Width = 60
        '
        'cMovie
        '
        Me.cMovie.Text = "Movie File"
        Me.cMovie.Width = 100
        '
        'cPoster
        '
        Me.cPoster.Text = "Poster File"
        Me.cPoster.Width = 100
        '
        'infopanel
        '
        Me.infopanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
                    Or System.Windows.Forms.AnchorStyles.Left)  _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infopanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.infopanel.Controls.Add(Me.lEmpty)
        Me.infopanel.Location = New System.Drawing.Point(12, 50)
        Me.infopanel.Name = "infopanel"
        Me.infopanel.Size = New System.Drawing.Size(885, 460)
        Me.infopanel.TabIndex = 4
        '
        'lEmpty
        '
        Me.lEmpty.AutoSize = True
        Me.lEmpty.ForeColor = System.Drawing.Color.Gray
        Me.lEmpty.Location = New System.Drawing.Point(20, 20)
        Me.lEmpty.Name = "lEmpty"
        Me.lEmpty.Size = New System.Drawing.Size(420, 14)
        Me.lEmpty.TabIndex = 0
        Me.lEmpty.Text = "This list is empty. Press ""Add New Movie"" to add a movie to it."
        '
        'MForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(909, 522)
        Me.Controls.Add(Me.infopanel)
        Me.Controls.Add(Me.lMovies)
        Me.Controls.Add(Me.bDelete)
        Me.Controls.Add(Me.bAdd)
        Me.Controls.Add(Me.comboTables)
        Me.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "MForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wufu"
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents comboTables As System.Windows.Forms.ComboBox
    Friend WithEvents bAdd As System.Windows.Forms.Button
    Friend WithEvents bDelete As System.Windows.Forms.Button
    Friend WithEvents lMovies As System.Windows.Forms.ListView
    Friend WithEvents cTitle As System.Windows.Forms.ColumnHeader
    Friend WithEvents cYear As System.Windows.Forms.ColumnHeader
    Friend WithEvents cDirector As System.Windows.Forms.ColumnHeader
    Friend WithEvents cGenre As System.Windows.Forms.ColumnHeader
    Friend WithEvents cComments As System.Windows.Forms.ColumnHeader
    Friend WithEvents cRating As System.Windows.Forms.ColumnHeader
    Friend WithEvents cMovie As System.Windows.Forms.ColumnHeader
    Friend WithEvents cPoster As System.Windows.Forms.ColumnHeader
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents lEmpty As System.Windows.Forms.Label
End Class
