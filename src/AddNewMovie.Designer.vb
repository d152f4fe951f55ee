<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddNewMovie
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddNewMovie))
        Me.uMovie = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.uComments = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.uGenre = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lDirectorExample = New System.Windows.Forms.Label()
        Me.uDirector = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.lTitleExample = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.uMovieTitle = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lHeaderInformation = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cClose = New System.Windows.Forms.CheckBox()
        Me.cClear = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.uPoster = New System.Windows.Forms.TextBox()
        Me.uYear = New System.Windows.Forms.MaskedTextBox()
        Me.SelectPoster = New System.Windows.Forms.OpenFileDialog()
        Me.SelectMovie = New System.Windows.Forms.OpenFileDialog()
        Me.iCat = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lsta = New System.Windows.Forms.Label()
        Me.bAdd = New System.Windows.Forms.Button()
        Me.bClose = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pHeaderLine = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.uRating = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pHeaderLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uMovie
        '
        Me.uMovie.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.uMovie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uMovie.ForeColor = System.Drawing.Color.White
        Me.uMovie.Location = New System.Drawing.Point(155, 308)
        Me.uMovie.Name = "uMovie"
        Me.uMovie.Size = New System.Drawing.Size(616, 22)
        Me.uMovie.TabIndex = 136
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(-260, 248)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 14)
        Me.Label13.TabIndex = 135
        Me.Label13.Text = "Poster File"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(421, 175)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 14)
        Me.Label11.TabIndex = 132
        Me.Label11.Text = "Rating"
        '
        'uComments
        '
        Me.uComments.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.uComments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uComments.ForeColor = System.Drawing.Color.White
        Me.uComments.Location = New System.Drawing.Point(155, 218)
        Me.uComments.Multiline = True
        Me.uComments.Name = "uComments"
        Me.uComments.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.uComments.Size = New System.Drawing.Size(655, 56)
        Me.uComments.TabIndex = 131
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(-260, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 14)
        Me.Label10.TabIndex = 130
        Me.Label10.Text = "Comments"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(-272, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 14)
        Me.Label8.TabIndex = 128
        Me.Label8.Text = "Other"
        '
        'uGenre
        '
        Me.uGenre.AutoCompleteCustomSource.AddRange(New String() {"Action", "Adventure", "Animation", "Biography", "Comedy", "Crime", "Documentary", "Drama", "Family", "Fantasy", "Film-Noir", "Game-Show", "History", "Horror", "Music", "Musical", "Mystery", "News", "Reality-TV", "Romance", "Sci-Fi", "Sport", "Talk-Show", "Thriller", "War", "Western"})
        Me.uGenre.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.uGenre.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.uGenre.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.uGenre.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.uGenre.ForeColor = System.Drawing.Color.White
        Me.uGenre.FormattingEnabled = True
        Me.uGenre.Items.AddRange(New Object() {"Action", "Adventure", "Animation", "Biography", "Comedy", "Crime", "Documentary", "Drama", "Family", "Fantasy", "Film-Noir", "Game-Show", "History", "Horror", "Music", "Musical", "Mystery", "News", "Reality-TV", "Romance", "Sci-Fi", "Sport", "Talk-Show", "Thriller", "War", "Western"})
        Me.uGenre.Location = New System.Drawing.Point(156, 172)
        Me.uGenre.Name = "uGenre"
        Me.uGenre.Size = New System.Drawing.Size(248, 22)
        Me.uGenre.Sorted = True
        Me.uGenre.TabIndex = 127
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(-260, 110)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 14)
        Me.Label9.TabIndex = 126
        Me.Label9.Text = "Genre"
        '
        'lDirectorExample
        '
        Me.lDirectorExample.AutoSize = True
        Me.lDirectorExample.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lDirectorExample.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lDirectorExample.ForeColor = System.Drawing.Color.Gray
        Me.lDirectorExample.Location = New System.Drawing.Point(578, 135)
        Me.lDirectorExample.Name = "lDirectorExample"
        Me.lDirectorExample.Size = New System.Drawing.Size(140, 14)
        Me.lDirectorExample.TabIndex = 125
        Me.lDirectorExample.Text = "e.g. ""George Lucas"""
        '
        'uDirector
        '
        Me.uDirector.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.uDirector.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uDirector.ForeColor = System.Drawing.Color.White
        Me.uDirector.Location = New System.Drawing.Point(581, 107)
        Me.uDirector.Name = "uDirector"
        Me.uDirector.Size = New System.Drawing.Size(215, 22)
        Me.uDirector.TabIndex = 124
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(512, 110)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 14)
        Me.Label65.TabIndex = 123
        Me.Label65.Text = "Director"
        '
        'lTitleExample
        '
        Me.lTitleExample.AutoSize = True
        Me.lTitleExample.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lTitleExample.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lTitleExample.ForeColor = System.Drawing.Color.Gray
        Me.lTitleExample.Location = New System.Drawing.Point(153, 135)
        Me.lTitleExample.Name = "lTitleExample"
        Me.lTitleExample.Size = New System.Drawing.Size(203, 14)
        Me.lTitleExample.TabIndex = 121
        Me.lTitleExample.Text = "e.g. ""Star Wars: A New Hope"""
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(421, 110)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(35, 14)
        Me.Label45.TabIndex = 120
        Me.Label45.Text = "Year"
        '
        'uMovieTitle
        '
        Me.uMovieTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.uMovieTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uMovieTitle.ForeColor = System.Drawing.Color.White
        Me.uMovieTitle.Location = New System.Drawing.Point(156, 107)
        Me.uMovieTitle.Name = "uMovieTitle"
        Me.uMovieTitle.Size = New System.Drawing.Size(248, 22)
        Me.uMovieTitle.TabIndex = 119
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(-260, 44)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(84, 14)
        Me.Label34.TabIndex = 118
        Me.Label34.Text = "Movie Title"
        '
        'lHeaderInformation
        '
        Me.lHeaderInformation.AutoSize = True
        Me.lHeaderInformation.BackColor = System.Drawing.Color.Transparent
        Me.lHeaderInformation.ForeColor = System.Drawing.Color.White
        Me.lHeaderInformation.Location = New System.Drawing.Point(-275, -2)
        Me.lHeaderInformation.Name = "lHeaderInformation"
        Me.lHeaderInformation.Size = New System.Drawing.Size(133, 14)
        Me.lHeaderInformation.TabIndex = 115
        Me.lHeaderInformation.Text = "Header Information"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(65, 310)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 14)
        Me.Label1.TabIndex = 141
        Me.Label1.Text = "Movie File"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(65, 220)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 140
        Me.Label2.Text = "Comments"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(65, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 14)
        Me.Label3.TabIndex = 139
        Me.Label3.Text = "Genre"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(65, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 14)
        Me.Label4.TabIndex = 138
        Me.Label4.Text = "Movie Title"
        '
        'cClose
        '
        Me.cClose.AutoSize = True
        Me.cClose.ForeColor = System.Drawing.Color.White
        Me.cClose.Location = New System.Drawing.Point(39, 393)
        Me.cClose.Name = "cClose"
        Me.cClose.Size = New System.Drawing.Size(152, 18)
        Me.cClose.TabIndex = 142
        Me.cClose.Text = "Close after adding"
        Me.cClose.UseVisualStyleBackColor = True
        '
        'cClear
        '
        Me.cClear.AutoSize = True
        Me.cClear.ForeColor = System.Drawing.Color.White
        Me.cClear.Location = New System.Drawing.Point(39, 416)
        Me.cClear.Name = "cClear"
        Me.cClear.Size = New System.Drawing.Size(222, 18)
        Me.cClear.TabIndex = 143
        Me.cClear.Text = "Clear all boxes after adding"
        Me.cClear.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(65, 342)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 14)
        Me.Label6.TabIndex = 148
        Me.Label6.Text = "Poster File"
        '
        'uPoster
        '
        Me.uPoster.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.uPoster.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uPoster.ForeColor = System.Drawing.Color.White
        Me.uPoster.Location = New System.Drawing.Point(155, 340)
        Me.uPoster.Name = "uPoster"
        Me.uPoster.Size = New System.Drawing.Size(616, 22)
        Me.uPoster.TabIndex = 146
        '
        'uYear
        '
        Me.uYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.uYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uYear.ForeColor = System.Drawing.Color.White
        Me.uYear.HidePromptOnLeave = True
        Me.uYear.Location = New System.Drawing.Point(462, 107)
        Me.uYear.Mask = "0000"
        Me.uYear.Name = "uYear"
        Me.uYear.Size = New System.Drawing.Size(40, 22)
        Me.uYear.TabIndex = 149
        '
        'SelectPoster
        '
        Me.SelectPoster.Filter = "Images (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG|All Files|*.*"
        Me.SelectPoster.Title = "Select a poster file"
        '
        'SelectMovie
        '
        Me.SelectMovie.Filter = "Movies (*.AVI;*.MPG;*.DAT;*MKV;*.WMV;*.VOB)|*.AVI;*.MPG;*.DAT;*.MKV;*.WMV;*.VOB|Al" & _
            "l Files|*.*"
        Me.SelectMovie.Title = "Select a movie file"
        '
        'iCat
        '
        Me.iCat.AutoSize = True
        Me.iCat.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.iCat.ForeColor = System.Drawing.Color.White
        Me.iCat.Location = New System.Drawing.Point(86, 45)
        Me.iCat.Name = "iCat"
        Me.iCat.Size = New System.Drawing.Size(21, 14)
        Me.iCat.TabIndex = 154
        Me.iCat.Text = "<>"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Consolas", 23.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(32, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(238, 37)
        Me.Label5.TabIndex = 157
        Me.Label5.Text = "Add New Movie"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(36, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 14)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "to the"
        '
        'lsta
        '
        Me.lsta.AutoSize = True
        Me.lsta.Location = New System.Drawing.Point(36, 436)
        Me.lsta.Name = "lsta"
        Me.lsta.Size = New System.Drawing.Size(49, 14)
        Me.lsta.TabIndex = 159
        Me.lsta.Text = "Label8"
        Me.lsta.Visible = False
        '
        'bAdd
        '
        Me.bAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bAdd.BackgroundImage = CType(resources.GetObject("bAdd.BackgroundImage"), System.Drawing.Image)
        Me.bAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bAdd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bAdd.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.bAdd.Location = New System.Drawing.Point(761, 384)
        Me.bAdd.Name = "bAdd"
        Me.bAdd.Size = New System.Drawing.Size(108, 27)
        Me.bAdd.TabIndex = 111
        Me.bAdd.Text = "Add Movie"
        Me.bAdd.UseVisualStyleBackColor = False
        '
        'bClose
        '
        Me.bClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bClose.BackgroundImage = CType(resources.GetObject("bClose.BackgroundImage"), System.Drawing.Image)
        Me.bClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bClose.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.bClose.Location = New System.Drawing.Point(647, 384)
        Me.bClose.Name = "bClose"
        Me.bClose.Size = New System.Drawing.Size(108, 27)
        Me.bClose.TabIndex = 156
        Me.bClose.Text = "Close"
        Me.bClose.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(845, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(52, 43)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 160
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DimGray
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Consolas", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Location = New System.Drawing.Point(777, 340)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 24)
        Me.Button1.TabIndex = 147
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DimGray
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Consolas", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.Location = New System.Drawing.Point(777, 308)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 24)
        Me.Button2.TabIndex = 137
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(39, 294)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(830, 82)
        Me.PictureBox4.TabIndex = 129
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(39, 90)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(830, 198)
        Me.PictureBox5.TabIndex = 117
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox3.Location = New System.Drawing.Point(39, 89)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(828, 1)
        Me.PictureBox3.TabIndex = 116
        Me.PictureBox3.TabStop = False
        '
        'pHeaderLine
        '
        Me.pHeaderLine.BackColor = System.Drawing.Color.DimGray
        Me.pHeaderLine.Location = New System.Drawing.Point(-20, 67)
        Me.pHeaderLine.Name = "pHeaderLine"
        Me.pHeaderLine.Size = New System.Drawing.Size(962, 1)
        Me.pHeaderLine.TabIndex = 114
        Me.pHeaderLine.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(-9, 66)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(962, 1)
        Me.PictureBox2.TabIndex = 113
        Me.PictureBox2.TabStop = False
        '
        'uRating
        '
        Me.uRating.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.uRating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.uRating.ForeColor = System.Drawing.Color.White
        Me.uRating.Location = New System.Drawing.Point(476, 172)
        Me.uRating.MaxLength = 4
        Me.uRating.Name = "uRating"
        Me.uRating.Size = New System.Drawing.Size(62, 22)
        Me.uRating.TabIndex = 161
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(544, 175)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 14)
        Me.Label12.TabIndex = 163
        Me.Label12.Text = "e.g. ""9/10"""
        '
        'AddNewMovie
        '
        Me.AcceptButton = Me.bAdd
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CancelButton = Me.bClose
        Me.ClientSize = New System.Drawing.Size(909, 459)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.uRating)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lsta)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.iCat)
        Me.Controls.Add(Me.uYear)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.uPoster)
        Me.Controls.Add(Me.cClear)
        Me.Controls.Add(Me.cClose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.uMovie)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.uComments)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.uGenre)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lDirectorExample)
        Me.Controls.Add(Me.uDirector)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.lTitleExample)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.uMovieTitle)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lHeaderInformation)
        Me.Controls.Add(Me.pHeaderLine)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.bAdd)
        Me.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AddNewMovie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New Movie"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pHeaderLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents uMovie As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents uComments As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents uGenre As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lDirectorExample As System.Windows.Forms.Label
    Friend WithEvents uDirector As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents lTitleExample As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents uMovieTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lHeaderInformation As System.Windows.Forms.Label
    Friend WithEvents pHeaderLine As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents bAdd As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cClose As System.Windows.Forms.CheckBox
    Friend WithEvents cClear As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents uPoster As System.Windows.Forms.TextBox
    Friend WithEvents uYear As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SelectPoster As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SelectMovie As System.Windows.Forms.OpenFileDialog
    Friend WithEvents iCat As System.Windows.Forms.Label
    Friend WithEvents bClose As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lsta As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents uRating As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
