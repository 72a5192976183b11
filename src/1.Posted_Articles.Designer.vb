<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArticles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArticles))
        Me.tabNewArticles = New System.Windows.Forms.TabPage()
        Me.lblNewArticleDescription3 = New System.Windows.Forms.Label()
        Me.lblNewArticleDescription2 = New System.Windows.Forms.Label()
        Me.lblNewArticleDescription1 = New System.Windows.Forms.Label()
        Me.txtDescriptionForNewArticle = New System.Windows.Forms.RichTextBox()
        Me.lblNewArticleDescription = New System.Windows.Forms.Label()
        Me.lblFirstNameNewArticles = New System.Windows.Forms.Label()
        Me.txtTitleForNewArticleSubmission = New System.Windows.Forms.TextBox()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.lblLabelTitle = New System.Windows.Forms.Label()
        Me.btnSubmitNewArticle = New System.Windows.Forms.Button()
        Me.lblTitleURL = New System.Windows.Forms.Label()
        Me.cboCategory = New System.Windows.Forms.ComboBox()
        Me.lblTitleCategory = New System.Windows.Forms.Label()
        Me.lblTitlePostNewArticles = New System.Windows.Forms.Label()
        Me.lblHelloNewArticles = New System.Windows.Forms.Label()
        Me.lblCategoryNewArticle3 = New System.Windows.Forms.Label()
        Me.lblLabelCategoryNewArticle3 = New System.Windows.Forms.Label()
        Me.lblTimeNewArticle3 = New System.Windows.Forms.Label()
        Me.lblLabelTimeSubmittedNewArticle3 = New System.Windows.Forms.Label()
        Me.lblCategoryNewArticle2 = New System.Windows.Forms.Label()
        Me.lblLabelCategoryNewArticle2 = New System.Windows.Forms.Label()
        Me.lblTimeNewArticle2 = New System.Windows.Forms.Label()
        Me.lblLabelTimeSubmittedNewArticle2 = New System.Windows.Forms.Label()
        Me.lblCategoryNewArticle1 = New System.Windows.Forms.Label()
        Me.lblLabelCategoryNewArticle1 = New System.Windows.Forms.Label()
        Me.lblTimeNewArticle1 = New System.Windows.Forms.Label()
        Me.lblLabelTimeSubmittedNewArticle1 = New System.Windows.Forms.Label()
        Me.linklblNewArticle3 = New System.Windows.Forms.LinkLabel()
        Me.linklblNewArticle2 = New System.Windows.Forms.LinkLabel()
        Me.linklblNewArticle1 = New System.Windows.Forms.LinkLabel()
        Me.lblTitleNewArticles = New System.Windows.Forms.Label()
        Me.lblVotesNewArticle3 = New System.Windows.Forms.Label()
        Me.lblVotesNewArticle2 = New System.Windows.Forms.Label()
        Me.lblVotesNewArticle1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnDislikeNewArticle3 = New System.Windows.Forms.Button()
        Me.btnLikeNewArticle3 = New System.Windows.Forms.Button()
        Me.btnDislikeNewArticle2 = New System.Windows.Forms.Button()
        Me.btnLikeNewArticle2 = New System.Windows.Forms.Button()
        Me.btnDislikeNewArticle1 = New System.Windows.Forms.Button()
        Me.btnLikeNewArticle1 = New System.Windows.Forms.Button()
        Me.tabTopArticles = New System.Windows.Forms.TabPage()
        Me.lblTopArticleDescription3 = New System.Windows.Forms.Label()
        Me.lblTopArticleDescription2 = New System.Windows.Forms.Label()
        Me.lblTopArticleDescription1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblFirstNameTopArticles = New System.Windows.Forms.Label()
        Me.lblHelloTopArticles = New System.Windows.Forms.Label()
        Me.lblCategoryTopArticle3 = New System.Windows.Forms.Label()
        Me.lblLabelCategoryTopArticle3 = New System.Windows.Forms.Label()
        Me.lblTimeTopArticle3 = New System.Windows.Forms.Label()
        Me.lblLabelTimeSubmittedTopArticle3 = New System.Windows.Forms.Label()
        Me.lblCategoryTopArticle2 = New System.Windows.Forms.Label()
        Me.lblLabelCategoryTopArticle2 = New System.Windows.Forms.Label()
        Me.lblTimeTopArticle2 = New System.Windows.Forms.Label()
        Me.lblLabelTimeSubmittedTopArticle2 = New System.Windows.Forms.Label()
        Me.lblCategoryTopArticle1 = New System.Windows.Forms.Label()
        Me.lblLabelCategoryTopArticle1 = New System.Windows.Forms.Label()
        Me.lblTimeTopArticle1 = New System.Windows.Forms.Label()
        Me.lblLabelTimeSubmittedTopArticle1 = New System.Windows.Forms.Label()
        Me.linklblTopArticle3 = New System.Windows.Forms.LinkLabel()
        Me.linklblTopArticle2 = New System.Windows.Forms.LinkLabel()
        Me.linklblTopArticle1 = New System.Windows.Forms.LinkLabel()
        Me.lblTitleTopArticles = New System.Windows.Forms.Label()
        Me.lblVotesTopArticle3 = New System.Windows.Forms.Label()
        Me.btnDislikeTopArticle3 = New System.Windows.Forms.Button()
        Me.btnLikeTopArticle3 = New System.Windows.Forms.Button()
        Me.lblVotesTopArticle2 = New System.Windows.Forms.Label()
        Me.btnDislikeTopArticle2 = New System.Windows.Forms.Button()
        Me.btnLikeTopArticle2 = New System.Windows.Forms.Button()
        Me.lblVotesTopArticle1 = New System.Windows.Forms.Label()
        Me.btnDislikeTopArticle1 = New System.Windows.Forms.Button()
        Me.btnLikeTopArticle1 = New System.Windows.Forms.Button()
        Me.tabNew = New System.Windows.Forms.TabControl()
        Me.tabNewArticles.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTopArticles.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNew.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabNewArticles
        '
        Me.tabNewArticles.BackColor = System.Drawing.Color.White
        Me.tabNewArticles.Controls.Add(Me.lblNewArticleDescription3)
        Me.tabNewArticles.Controls.Add(Me.lblNewArticleDescription2)
        Me.tabNewArticles.Controls.Add(Me.lblNewArticleDescription1)
        Me.tabNewArticles.Controls.Add(Me.txtDescriptionForNewArticle)
        Me.tabNewArticles.Controls.Add(Me.lblNewArticleDescription)
        Me.tabNewArticles.Controls.Add(Me.lblFirstNameNewArticles)
        Me.tabNewArticles.Controls.Add(Me.txtTitleForNewArticleSubmission)
        Me.tabNewArticles.Controls.Add(Me.txtURL)
        Me.tabNewArticles.Controls.Add(Me.lblLabelTitle)
        Me.tabNewArticles.Controls.Add(Me.btnSubmitNewArticle)
        Me.tabNewArticles.Controls.Add(Me.lblTitleURL)
        Me.tabNewArticles.Controls.Add(Me.cboCategory)
        Me.tabNewArticles.Controls.Add(Me.lblTitleCategory)
        Me.tabNewArticles.Controls.Add(Me.lblTitlePostNewArticles)
        Me.tabNewArticles.Controls.Add(Me.lblHelloNewArticles)
        Me.tabNewArticles.Controls.Add(Me.lblCategoryNewArticle3)
        Me.tabNewArticles.Controls.Add(Me.lblLabelCategoryNewArticle3)
        Me.tabNewArticles.Controls.Add(Me.lblTimeNewArticle3)
        Me.tabNewArticles.Controls.Add(Me.lblLabelTimeSubmittedNewArticle3)
        Me.tabNewArticles.Controls.Add(Me.lblCategoryNewArticle2)
        Me.tabNewArticles.Controls.Add(Me.lblLabelCategoryNewArticle2)
        Me.tabNewArticles.Controls.Add(Me.lblTimeNewArticle2)
        Me.tabNewArticles.Controls.Add(Me.lblLabelTimeSubmittedNewArticle2)
        Me.tabNewArticles.Controls.Add(Me.lblCategoryNewArticle1)
        Me.tabNewArticles.Controls.Add(Me.lblLabelCategoryNewArticle1)
        Me.tabNewArticles.Controls.Add(Me.lblTimeNewArticle1)
        Me.tabNewArticles.Controls.Add(Me.lblLabelTimeSubmittedNewArticle1)
        Me.tabNewArticles.Controls.Add(Me.linklblNewArticle3)
        Me.tabNewArticles.Controls.Add(Me.linklblNewArticle2)
        Me.tabNewArticles.Controls.Add(Me.linklblNewArticle1)
        Me.tabNewArticles.Controls.Add(Me.lblTitleNewArticles)
        Me.tabNewArticles.Controls.Add(Me.lblVotesNewArticle3)
        Me.tabNewArticles.Controls.Add(Me.lblVotesNewArticle2)
        Me.tabNewArticles.Controls.Add(Me.lblVotesNewArticle1)
        Me.tabNewArticles.Controls.Add(Me.PictureBox1)
        Me.tabNewArticles.Controls.Add(Me.btnDislikeNewArticle3)
        Me.tabNewArticles.Controls.Add(Me.btnLikeNewArticle3)
        Me.tabNewArticles.Controls.Add(Me.btnDislikeNewArticle2)
        Me.tabNewArticles.Controls.Add(Me.btnLikeNewArticle2)
        Me.tabNewArticles.Controls.Add(Me.btnDislikeNewArticle1)
        Me.tabNewArticles.Controls.Add(Me.btnLikeNewArticle1)
        Me.tabNewArticles.Location = New System.Drawing.Point(4, 22)
        Me.tabNewArticles.Name = "tabNewArticles"
        Me.tabNewArticles.Padding = New System.Windows.Forms.Padding(3)
        Me.tabNewArticles.Size = New System.Drawing.Size(1060, 561)
        Me.tabNewArticles.TabIndex = 1
        Me.tabNewArticles.Text = "Newly Submitted "
        '
        'lblNewArticleDescription3
        '
        Me.lblNewArticleDescription3.Location = New System.Drawing.Point(144, 464)
        Me.lblNewArticleDescription3.Name = "lblNewArticleDescription3"
        Me.lblNewArticleDescription3.Size = New System.Drawing.Size(458, 24)
        Me.lblNewArticleDescription3.TabIndex = 76
        Me.lblNewArticleDescription3.Text = "description"
        '
        'lblNewArticleDescription2
        '
        Me.lblNewArticleDescription2.Location = New System.Drawing.Point(144, 320)
        Me.lblNewArticleDescription2.Name = "lblNewArticleDescription2"
        Me.lblNewArticleDescription2.Size = New System.Drawing.Size(458, 24)
        Me.lblNewArticleDescription2.TabIndex = 75
        Me.lblNewArticleDescription2.Text = "description"
        '
        'lblNewArticleDescription1
        '
        Me.lblNewArticleDescription1.Location = New System.Drawing.Point(144, 176)
        Me.lblNewArticleDescription1.Name = "lblNewArticleDescription1"
        Me.lblNewArticleDescription1.Size = New System.Drawing.Size(458, 24)
        Me.lblNewArticleDescription1.TabIndex = 74
        Me.lblNewArticleDescription1.Text = "description"
        '
        'txtDescriptionForNewArticle
        '
        Me.txtDescriptionForNewArticle.Location = New System.Drawing.Point(744, 168)
        Me.txtDescriptionForNewArticle.MaxLength = 90
        Me.txtDescriptionForNewArticle.Name = "txtDescriptionForNewArticle"
        Me.txtDescriptionForNewArticle.Size = New System.Drawing.Size(288, 40)
        Me.txtDescriptionForNewArticle.TabIndex = 2
        Me.txtDescriptionForNewArticle.Text = ""
        '
        'lblNewArticleDescription
        '
        Me.lblNewArticleDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewArticleDescription.Location = New System.Drawing.Point(608, 168)
        Me.lblNewArticleDescription.Name = "lblNewArticleDescription"
        Me.lblNewArticleDescription.Size = New System.Drawing.Size(129, 32)
        Me.lblNewArticleDescription.TabIndex = 71
        Me.lblNewArticleDescription.Text = "Article Description (short):"
        Me.lblNewArticleDescription.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFirstNameNewArticles
        '
        Me.lblFirstNameNewArticles.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstNameNewArticles.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFirstNameNewArticles.Location = New System.Drawing.Point(101, 16)
        Me.lblFirstNameNewArticles.Name = "lblFirstNameNewArticles"
        Me.lblFirstNameNewArticles.Size = New System.Drawing.Size(419, 40)
        Me.lblFirstNameNewArticles.TabIndex = 69
        '
        'txtTitleForNewArticleSubmission
        '
        Me.txtTitleForNewArticleSubmission.Location = New System.Drawing.Point(744, 144)
        Me.txtTitleForNewArticleSubmission.MaxLength = 100
        Me.txtTitleForNewArticleSubmission.Name = "txtTitleForNewArticleSubmission"
        Me.txtTitleForNewArticleSubmission.Size = New System.Drawing.Size(288, 20)
        Me.txtTitleForNewArticleSubmission.TabIndex = 1
        '
        'txtURL
        '
        Me.txtURL.Location = New System.Drawing.Point(744, 120)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(288, 20)
        Me.txtURL.TabIndex = 0
        '
        'lblLabelTitle
        '
        Me.lblLabelTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelTitle.Location = New System.Drawing.Point(608, 144)
        Me.lblLabelTitle.Name = "lblLabelTitle"
        Me.lblLabelTitle.Size = New System.Drawing.Size(129, 16)
        Me.lblLabelTitle.TabIndex = 67
        Me.lblLabelTitle.Text = "Article Title:"
        Me.lblLabelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSubmitNewArticle
        '
        Me.btnSubmitNewArticle.Location = New System.Drawing.Point(792, 232)
        Me.btnSubmitNewArticle.Name = "btnSubmitNewArticle"
        Me.btnSubmitNewArticle.Size = New System.Drawing.Size(75, 23)
        Me.btnSubmitNewArticle.TabIndex = 4
        Me.btnSubmitNewArticle.Text = "Submit"
        Me.btnSubmitNewArticle.UseVisualStyleBackColor = True
        '
        'lblTitleURL
        '
        Me.lblTitleURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleURL.Location = New System.Drawing.Point(608, 120)
        Me.lblTitleURL.Name = "lblTitleURL"
        Me.lblTitleURL.Size = New System.Drawing.Size(129, 16)
        Me.lblTitleURL.TabIndex = 64
        Me.lblTitleURL.Text = "URL:"
        Me.lblTitleURL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboCategory
        '
        Me.cboCategory.FormattingEnabled = True
        Me.cboCategory.Location = New System.Drawing.Point(744, 208)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(121, 21)
        Me.cboCategory.TabIndex = 3
        '
        'lblTitleCategory
        '
        Me.lblTitleCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCategory.Location = New System.Drawing.Point(616, 216)
        Me.lblTitleCategory.Name = "lblTitleCategory"
        Me.lblTitleCategory.Size = New System.Drawing.Size(129, 16)
        Me.lblTitleCategory.TabIndex = 62
        Me.lblTitleCategory.Text = "Category:"
        Me.lblTitleCategory.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTitlePostNewArticles
        '
        Me.lblTitlePostNewArticles.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitlePostNewArticles.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitlePostNewArticles.Location = New System.Drawing.Point(672, 64)
        Me.lblTitlePostNewArticles.Name = "lblTitlePostNewArticles"
        Me.lblTitlePostNewArticles.Size = New System.Drawing.Size(344, 40)
        Me.lblTitlePostNewArticles.TabIndex = 61
        Me.lblTitlePostNewArticles.Text = "Post YOUR new article"
        '
        'lblHelloNewArticles
        '
        Me.lblHelloNewArticles.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelloNewArticles.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblHelloNewArticles.Location = New System.Drawing.Point(16, 16)
        Me.lblHelloNewArticles.Name = "lblHelloNewArticles"
        Me.lblHelloNewArticles.Size = New System.Drawing.Size(110, 40)
        Me.lblHelloNewArticles.TabIndex = 56
        Me.lblHelloNewArticles.Text = "Hello, "
        '
        'lblCategoryNewArticle3
        '
        Me.lblCategoryNewArticle3.AutoSize = True
        Me.lblCategoryNewArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategoryNewArticle3.Location = New System.Drawing.Point(468, 504)
        Me.lblCategoryNewArticle3.Name = "lblCategoryNewArticle3"
        Me.lblCategoryNewArticle3.Size = New System.Drawing.Size(99, 16)
        Me.lblCategoryNewArticle3.TabIndex = 50
        Me.lblCategoryNewArticle3.Text = "Dynamic Value"
        '
        'lblLabelCategoryNewArticle3
        '
        Me.lblLabelCategoryNewArticle3.AutoSize = True
        Me.lblLabelCategoryNewArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelCategoryNewArticle3.Location = New System.Drawing.Point(404, 504)
        Me.lblLabelCategoryNewArticle3.Name = "lblLabelCategoryNewArticle3"
        Me.lblLabelCategoryNewArticle3.Size = New System.Drawing.Size(66, 16)
        Me.lblLabelCategoryNewArticle3.TabIndex = 49
        Me.lblLabelCategoryNewArticle3.Text = "Category:"
        '
        'lblTimeNewArticle3
        '
        Me.lblTimeNewArticle3.AutoSize = True
        Me.lblTimeNewArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeNewArticle3.Location = New System.Drawing.Point(248, 504)
        Me.lblTimeNewArticle3.Name = "lblTimeNewArticle3"
        Me.lblTimeNewArticle3.Size = New System.Drawing.Size(95, 16)
        Me.lblTimeNewArticle3.TabIndex = 48
        Me.lblTimeNewArticle3.Text = "Dynamic Time"
        '
        'lblLabelTimeSubmittedNewArticle3
        '
        Me.lblLabelTimeSubmittedNewArticle3.AutoSize = True
        Me.lblLabelTimeSubmittedNewArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelTimeSubmittedNewArticle3.Location = New System.Drawing.Point(144, 504)
        Me.lblLabelTimeSubmittedNewArticle3.Name = "lblLabelTimeSubmittedNewArticle3"
        Me.lblLabelTimeSubmittedNewArticle3.Size = New System.Drawing.Size(105, 16)
        Me.lblLabelTimeSubmittedNewArticle3.TabIndex = 47
        Me.lblLabelTimeSubmittedNewArticle3.Text = "Time Submitted:"
        '
        'lblCategoryNewArticle2
        '
        Me.lblCategoryNewArticle2.AutoSize = True
        Me.lblCategoryNewArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategoryNewArticle2.Location = New System.Drawing.Point(468, 360)
        Me.lblCategoryNewArticle2.Name = "lblCategoryNewArticle2"
        Me.lblCategoryNewArticle2.Size = New System.Drawing.Size(99, 16)
        Me.lblCategoryNewArticle2.TabIndex = 46
        Me.lblCategoryNewArticle2.Text = "Dynamic Value"
        '
        'lblLabelCategoryNewArticle2
        '
        Me.lblLabelCategoryNewArticle2.AutoSize = True
        Me.lblLabelCategoryNewArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelCategoryNewArticle2.Location = New System.Drawing.Point(404, 360)
        Me.lblLabelCategoryNewArticle2.Name = "lblLabelCategoryNewArticle2"
        Me.lblLabelCategoryNewArticle2.Size = New System.Drawing.Size(66, 16)
        Me.lblLabelCategoryNewArticle2.TabIndex = 45
        Me.lblLabelCategoryNewArticle2.Text = "Category:"
        '
        'lblTimeNewArticle2
        '
        Me.lblTimeNewArticle2.AutoSize = True
        Me.lblTimeNewArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeNewArticle2.Location = New System.Drawing.Point(248, 360)
        Me.lblTimeNewArticle2.Name = "lblTimeNewArticle2"
        Me.lblTimeNewArticle2.Size = New System.Drawing.Size(95, 16)
        Me.lblTimeNewArticle2.TabIndex = 44
        Me.lblTimeNewArticle2.Text = "Dynamic Time"
        '
        'lblLabelTimeSubmittedNewArticle2
        '
        Me.lblLabelTimeSubmittedNewArticle2.AutoSize = True
        Me.lblLabelTimeSubmittedNewArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelTimeSubmittedNewArticle2.Location = New System.Drawing.Point(144, 360)
        Me.lblLabelTimeSubmittedNewArticle2.Name = "lblLabelTimeSubmittedNewArticle2"
        Me.lblLabelTimeSubmittedNewArticle2.Size = New System.Drawing.Size(105, 16)
        Me.lblLabelTimeSubmittedNewArticle2.TabIndex = 43
        Me.lblLabelTimeSubmittedNewArticle2.Text = "Time Submitted:"
        '
        'lblCategoryNewArticle1
        '
        Me.lblCategoryNewArticle1.AutoSize = True
        Me.lblCategoryNewArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategoryNewArticle1.Location = New System.Drawing.Point(468, 216)
        Me.lblCategoryNewArticle1.Name = "lblCategoryNewArticle1"
        Me.lblCategoryNewArticle1.Size = New System.Drawing.Size(99, 16)
        Me.lblCategoryNewArticle1.TabIndex = 42
        Me.lblCategoryNewArticle1.Text = "Dynamic Value"
        '
        'lblLabelCategoryNewArticle1
        '
        Me.lblLabelCategoryNewArticle1.AutoSize = True
        Me.lblLabelCategoryNewArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelCategoryNewArticle1.Location = New System.Drawing.Point(404, 216)
        Me.lblLabelCategoryNewArticle1.Name = "lblLabelCategoryNewArticle1"
        Me.lblLabelCategoryNewArticle1.Size = New System.Drawing.Size(66, 16)
        Me.lblLabelCategoryNewArticle1.TabIndex = 41
        Me.lblLabelCategoryNewArticle1.Text = "Category:"
        '
        'lblTimeNewArticle1
        '
        Me.lblTimeNewArticle1.AutoSize = True
        Me.lblTimeNewArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeNewArticle1.Location = New System.Drawing.Point(248, 216)
        Me.lblTimeNewArticle1.Name = "lblTimeNewArticle1"
        Me.lblTimeNewArticle1.Size = New System.Drawing.Size(95, 16)
        Me.lblTimeNewArticle1.TabIndex = 40
        Me.lblTimeNewArticle1.Text = "Dynamic Time"
        '
        'lblLabelTimeSubmittedNewArticle1
        '
        Me.lblLabelTimeSubmittedNewArticle1.AutoSize = True
        Me.lblLabelTimeSubmittedNewArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelTimeSubmittedNewArticle1.Location = New System.Drawing.Point(144, 216)
        Me.lblLabelTimeSubmittedNewArticle1.Name = "lblLabelTimeSubmittedNewArticle1"
        Me.lblLabelTimeSubmittedNewArticle1.Size = New System.Drawing.Size(105, 16)
        Me.lblLabelTimeSubmittedNewArticle1.TabIndex = 39
        Me.lblLabelTimeSubmittedNewArticle1.Text = "Time Submitted:"
        '
        'linklblNewArticle3
        '
        Me.linklblNewArticle3.AutoSize = True
        Me.linklblNewArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linklblNewArticle3.Location = New System.Drawing.Point(144, 432)
        Me.linklblNewArticle3.Name = "linklblNewArticle3"
        Me.linklblNewArticle3.Size = New System.Drawing.Size(131, 18)
        Me.linklblNewArticle3.TabIndex = 38
        Me.linklblNewArticle3.TabStop = True
        Me.linklblNewArticle3.Text = "Dynamic Hyperlink"
        Me.linklblNewArticle3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linklblNewArticle2
        '
        Me.linklblNewArticle2.AutoSize = True
        Me.linklblNewArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linklblNewArticle2.Location = New System.Drawing.Point(144, 288)
        Me.linklblNewArticle2.Name = "linklblNewArticle2"
        Me.linklblNewArticle2.Size = New System.Drawing.Size(131, 18)
        Me.linklblNewArticle2.TabIndex = 37
        Me.linklblNewArticle2.TabStop = True
        Me.linklblNewArticle2.Text = "Dynamic Hyperlink"
        Me.linklblNewArticle2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linklblNewArticle1
        '
        Me.linklblNewArticle1.AutoSize = True
        Me.linklblNewArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linklblNewArticle1.Location = New System.Drawing.Point(144, 144)
        Me.linklblNewArticle1.Name = "linklblNewArticle1"
        Me.linklblNewArticle1.Size = New System.Drawing.Size(131, 18)
        Me.linklblNewArticle1.TabIndex = 36
        Me.linklblNewArticle1.TabStop = True
        Me.linklblNewArticle1.Text = "Dynamic Hyperlink"
        Me.linklblNewArticle1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleNewArticles
        '
        Me.lblTitleNewArticles.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleNewArticles.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitleNewArticles.Location = New System.Drawing.Point(16, 64)
        Me.lblTitleNewArticles.Name = "lblTitleNewArticles"
        Me.lblTitleNewArticles.Size = New System.Drawing.Size(360, 40)
        Me.lblTitleNewArticles.TabIndex = 35
        Me.lblTitleNewArticles.Text = "Newly Submitted Articles! "
        '
        'lblVotesNewArticle3
        '
        Me.lblVotesNewArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVotesNewArticle3.Location = New System.Drawing.Point(48, 464)
        Me.lblVotesNewArticle3.Name = "lblVotesNewArticle3"
        Me.lblVotesNewArticle3.Size = New System.Drawing.Size(50, 30)
        Me.lblVotesNewArticle3.TabIndex = 34
        Me.lblVotesNewArticle3.Text = "0"
        Me.lblVotesNewArticle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVotesNewArticle2
        '
        Me.lblVotesNewArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVotesNewArticle2.Location = New System.Drawing.Point(48, 320)
        Me.lblVotesNewArticle2.Name = "lblVotesNewArticle2"
        Me.lblVotesNewArticle2.Size = New System.Drawing.Size(50, 30)
        Me.lblVotesNewArticle2.TabIndex = 31
        Me.lblVotesNewArticle2.Text = "0"
        Me.lblVotesNewArticle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVotesNewArticle1
        '
        Me.lblVotesNewArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVotesNewArticle1.Location = New System.Drawing.Point(48, 176)
        Me.lblVotesNewArticle1.Name = "lblVotesNewArticle1"
        Me.lblVotesNewArticle1.Size = New System.Drawing.Size(50, 30)
        Me.lblVotesNewArticle1.TabIndex = 28
        Me.lblVotesNewArticle1.Text = "0"
        Me.lblVotesNewArticle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.mainPic
        Me.PictureBox1.Location = New System.Drawing.Point(696, 272)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(312, 208)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 60
        Me.PictureBox1.TabStop = False
        '
        'btnDislikeNewArticle3
        '
        Me.btnDislikeNewArticle3.BackgroundImage = My.Resources.Resources.dislikeButton
        Me.btnDislikeNewArticle3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDislikeNewArticle3.Location = New System.Drawing.Point(16, 496)
        Me.btnDislikeNewArticle3.Name = "btnDislikeNewArticle3"
        Me.btnDislikeNewArticle3.Size = New System.Drawing.Size(110, 40)
        Me.btnDislikeNewArticle3.TabIndex = 33
        Me.btnDislikeNewArticle3.UseVisualStyleBackColor = True
        '
        'btnLikeNewArticle3
        '
        Me.btnLikeNewArticle3.BackgroundImage = My.Resources.Resources.likeButton
        Me.btnLikeNewArticle3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLikeNewArticle3.Location = New System.Drawing.Point(16, 424)
        Me.btnLikeNewArticle3.Name = "btnLikeNewArticle3"
        Me.btnLikeNewArticle3.Size = New System.Drawing.Size(110, 40)
        Me.btnLikeNewArticle3.TabIndex = 32
        Me.btnLikeNewArticle3.UseVisualStyleBackColor = True
        '
        'btnDislikeNewArticle2
        '
        Me.btnDislikeNewArticle2.BackgroundImage = My.Resources.Resources.dislikeButton
        Me.btnDislikeNewArticle2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDislikeNewArticle2.Location = New System.Drawing.Point(16, 352)
        Me.btnDislikeNewArticle2.Name = "btnDislikeNewArticle2"
        Me.btnDislikeNewArticle2.Size = New System.Drawing.Size(110, 40)
        Me.btnDislikeNewArticle2.TabIndex = 30
        Me.btnDislikeNewArticle2.UseVisualStyleBackColor = True
        '
        'btnLikeNewArticle2
        '
        Me.btnLikeNewArticle2.BackgroundImage = My.Resources.Resources.likeButton
        Me.btnLikeNewArticle2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLikeNewArticle2.Location = New System.Drawing.Point(16, 280)
        Me.btnLikeNewArticle2.Name = "btnLikeNewArticle2"
        Me.btnLikeNewArticle2.Size = New System.Drawing.Size(110, 40)
        Me.btnLikeNewArticle2.TabIndex = 29
        Me.btnLikeNewArticle2.UseVisualStyleBackColor = True
        '
        'btnDislikeNewArticle1
        '
        Me.btnDislikeNewArticle1.BackgroundImage = My.Resources.Resources.dislikeButton
        Me.btnDislikeNewArticle1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDislikeNewArticle1.Location = New System.Drawing.Point(16, 208)
        Me.btnDislikeNewArticle1.Name = "btnDislikeNewArticle1"
        Me.btnDislikeNewArticle1.Size = New System.Drawing.Size(110, 40)
        Me.btnDislikeNewArticle1.TabIndex = 27
        Me.btnDislikeNewArticle1.UseVisualStyleBackColor = True
        '
        'btnLikeNewArticle1
        '
        Me.btnLikeNewArticle1.BackgroundImage = My.Resources.Resources.likeButton
        Me.btnLikeNewArticle1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLikeNewArticle1.Location = New System.Drawing.Point(16, 136)
        Me.btnLikeNewArticle1.Name = "btnLikeNewArticle1"
        Me.btnLikeNewArticle1.Size = New System.Drawing.Size(110, 40)
        Me.btnLikeNewArticle1.TabIndex = 26
        Me.btnLikeNewArticle1.UseVisualStyleBackColor = True
        '
        'tabTopArticles
        '
        Me.tabTopArticles.BackColor = System.Drawing.Color.White
        Me.tabTopArticles.Controls.Add(Me.lblTopArticleDescription3)
        Me.tabTopArticles.Controls.Add(Me.lblTopArticleDescription2)
        Me.tabTopArticles.Controls.Add(Me.lblTopArticleDescription1)
        Me.tabTopArticles.Controls.Add(Me.PictureBox2)
        Me.tabTopArticles.Controls.Add(Me.lblFirstNameTopArticles)
        Me.tabTopArticles.Controls.Add(Me.lblHelloTopArticles)
        Me.tabTopArticles.Controls.Add(Me.lblCategoryTopArticle3)
        Me.tabTopArticles.Controls.Add(Me.lblLabelCategoryTopArticle3)
        Me.tabTopArticles.Controls.Add(Me.lblTimeTopArticle3)
        Me.tabTopArticles.Controls.Add(Me.lblLabelTimeSubmittedTopArticle3)
        Me.tabTopArticles.Controls.Add(Me.lblCategoryTopArticle2)
        Me.tabTopArticles.Controls.Add(Me.lblLabelCategoryTopArticle2)
        Me.tabTopArticles.Controls.Add(Me.lblTimeTopArticle2)
        Me.tabTopArticles.Controls.Add(Me.lblLabelTimeSubmittedTopArticle2)
        Me.tabTopArticles.Controls.Add(Me.lblCategoryTopArticle1)
        Me.tabTopArticles.Controls.Add(Me.lblLabelCategoryTopArticle1)
        Me.tabTopArticles.Controls.Add(Me.lblTimeTopArticle1)
        Me.tabTopArticles.Controls.Add(Me.lblLabelTimeSubmittedTopArticle1)
        Me.tabTopArticles.Controls.Add(Me.linklblTopArticle3)
        Me.tabTopArticles.Controls.Add(Me.linklblTopArticle2)
        Me.tabTopArticles.Controls.Add(Me.linklblTopArticle1)
        Me.tabTopArticles.Controls.Add(Me.lblTitleTopArticles)
        Me.tabTopArticles.Controls.Add(Me.lblVotesTopArticle3)
        Me.tabTopArticles.Controls.Add(Me.btnDislikeTopArticle3)
        Me.tabTopArticles.Controls.Add(Me.btnLikeTopArticle3)
        Me.tabTopArticles.Controls.Add(Me.lblVotesTopArticle2)
        Me.tabTopArticles.Controls.Add(Me.btnDislikeTopArticle2)
        Me.tabTopArticles.Controls.Add(Me.btnLikeTopArticle2)
        Me.tabTopArticles.Controls.Add(Me.lblVotesTopArticle1)
        Me.tabTopArticles.Controls.Add(Me.btnDislikeTopArticle1)
        Me.tabTopArticles.Controls.Add(Me.btnLikeTopArticle1)
        Me.tabTopArticles.Location = New System.Drawing.Point(4, 22)
        Me.tabTopArticles.Name = "tabTopArticles"
        Me.tabTopArticles.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTopArticles.Size = New System.Drawing.Size(1060, 561)
        Me.tabTopArticles.TabIndex = 0
        Me.tabTopArticles.Text = "Top Articles"
        '
        'lblTopArticleDescription3
        '
        Me.lblTopArticleDescription3.Location = New System.Drawing.Point(144, 464)
        Me.lblTopArticleDescription3.Name = "lblTopArticleDescription3"
        Me.lblTopArticleDescription3.Size = New System.Drawing.Size(482, 24)
        Me.lblTopArticleDescription3.TabIndex = 77
        Me.lblTopArticleDescription3.Text = "description"
        '
        'lblTopArticleDescription2
        '
        Me.lblTopArticleDescription2.Location = New System.Drawing.Point(144, 320)
        Me.lblTopArticleDescription2.Name = "lblTopArticleDescription2"
        Me.lblTopArticleDescription2.Size = New System.Drawing.Size(482, 24)
        Me.lblTopArticleDescription2.TabIndex = 76
        Me.lblTopArticleDescription2.Text = "description"
        '
        'lblTopArticleDescription1
        '
        Me.lblTopArticleDescription1.Location = New System.Drawing.Point(144, 176)
        Me.lblTopArticleDescription1.Name = "lblTopArticleDescription1"
        Me.lblTopArticleDescription1.Size = New System.Drawing.Size(482, 24)
        Me.lblTopArticleDescription1.TabIndex = 75
        Me.lblTopArticleDescription1.Text = "description"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.mainPic
        Me.PictureBox2.Location = New System.Drawing.Point(680, -8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(384, 272)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 61
        Me.PictureBox2.TabStop = False
        '
        'lblFirstNameTopArticles
        '
        Me.lblFirstNameTopArticles.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstNameTopArticles.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFirstNameTopArticles.Location = New System.Drawing.Point(101, 16)
        Me.lblFirstNameTopArticles.Name = "lblFirstNameTopArticles"
        Me.lblFirstNameTopArticles.Size = New System.Drawing.Size(419, 40)
        Me.lblFirstNameTopArticles.TabIndex = 56
        '
        'lblHelloTopArticles
        '
        Me.lblHelloTopArticles.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelloTopArticles.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblHelloTopArticles.Location = New System.Drawing.Point(16, 16)
        Me.lblHelloTopArticles.Name = "lblHelloTopArticles"
        Me.lblHelloTopArticles.Size = New System.Drawing.Size(110, 40)
        Me.lblHelloTopArticles.TabIndex = 55
        Me.lblHelloTopArticles.Text = "Hello, "
        '
        'lblCategoryTopArticle3
        '
        Me.lblCategoryTopArticle3.AutoSize = True
        Me.lblCategoryTopArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategoryTopArticle3.Location = New System.Drawing.Point(467, 504)
        Me.lblCategoryTopArticle3.Name = "lblCategoryTopArticle3"
        Me.lblCategoryTopArticle3.Size = New System.Drawing.Size(99, 16)
        Me.lblCategoryTopArticle3.TabIndex = 25
        Me.lblCategoryTopArticle3.Text = "Dynamic Value"
        '
        'lblLabelCategoryTopArticle3
        '
        Me.lblLabelCategoryTopArticle3.AutoSize = True
        Me.lblLabelCategoryTopArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelCategoryTopArticle3.Location = New System.Drawing.Point(403, 504)
        Me.lblLabelCategoryTopArticle3.Name = "lblLabelCategoryTopArticle3"
        Me.lblLabelCategoryTopArticle3.Size = New System.Drawing.Size(66, 16)
        Me.lblLabelCategoryTopArticle3.TabIndex = 24
        Me.lblLabelCategoryTopArticle3.Text = "Category:"
        '
        'lblTimeTopArticle3
        '
        Me.lblTimeTopArticle3.AutoSize = True
        Me.lblTimeTopArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeTopArticle3.Location = New System.Drawing.Point(248, 504)
        Me.lblTimeTopArticle3.Name = "lblTimeTopArticle3"
        Me.lblTimeTopArticle3.Size = New System.Drawing.Size(95, 16)
        Me.lblTimeTopArticle3.TabIndex = 23
        Me.lblTimeTopArticle3.Text = "Dynamic Time"
        '
        'lblLabelTimeSubmittedTopArticle3
        '
        Me.lblLabelTimeSubmittedTopArticle3.AutoSize = True
        Me.lblLabelTimeSubmittedTopArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelTimeSubmittedTopArticle3.Location = New System.Drawing.Point(144, 504)
        Me.lblLabelTimeSubmittedTopArticle3.Name = "lblLabelTimeSubmittedTopArticle3"
        Me.lblLabelTimeSubmittedTopArticle3.Size = New System.Drawing.Size(105, 16)
        Me.lblLabelTimeSubmittedTopArticle3.TabIndex = 22
        Me.lblLabelTimeSubmittedTopArticle3.Text = "Time Submitted:"
        '
        'lblCategoryTopArticle2
        '
        Me.lblCategoryTopArticle2.AutoSize = True
        Me.lblCategoryTopArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategoryTopArticle2.Location = New System.Drawing.Point(467, 360)
        Me.lblCategoryTopArticle2.Name = "lblCategoryTopArticle2"
        Me.lblCategoryTopArticle2.Size = New System.Drawing.Size(99, 16)
        Me.lblCategoryTopArticle2.TabIndex = 21
        Me.lblCategoryTopArticle2.Text = "Dynamic Value"
        '
        'lblLabelCategoryTopArticle2
        '
        Me.lblLabelCategoryTopArticle2.AutoSize = True
        Me.lblLabelCategoryTopArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelCategoryTopArticle2.Location = New System.Drawing.Point(403, 360)
        Me.lblLabelCategoryTopArticle2.Name = "lblLabelCategoryTopArticle2"
        Me.lblLabelCategoryTopArticle2.Size = New System.Drawing.Size(66, 16)
        Me.lblLabelCategoryTopArticle2.TabIndex = 20
        Me.lblLabelCategoryTopArticle2.Text = "Category:"
        '
        'lblTimeTopArticle2
        '
        Me.lblTimeTopArticle2.AutoSize = True
        Me.lblTimeTopArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeTopArticle2.Location = New System.Drawing.Point(248, 360)
        Me.lblTimeTopArticle2.Name = "lblTimeTopArticle2"
        Me.lblTimeTopArticle2.Size = New System.Drawing.Size(95, 16)
        Me.lblTimeTopArticle2.TabIndex = 19
        Me.lblTimeTopArticle2.Text = "Dynamic Time"
        '
        'lblLabelTimeSubmittedTopArticle2
        '
        Me.lblLabelTimeSubmittedTopArticle2.AutoSize = True
        Me.lblLabelTimeSubmittedTopArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelTimeSubmittedTopArticle2.Location = New System.Drawing.Point(144, 360)
        Me.lblLabelTimeSubmittedTopArticle2.Name = "lblLabelTimeSubmittedTopArticle2"
        Me.lblLabelTimeSubmittedTopArticle2.Size = New System.Drawing.Size(105, 16)
        Me.lblLabelTimeSubmittedTopArticle2.TabIndex = 18
        Me.lblLabelTimeSubmittedTopArticle2.Text = "Time Submitted:"
        '
        'lblCategoryTopArticle1
        '
        Me.lblCategoryTopArticle1.AutoSize = True
        Me.lblCategoryTopArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategoryTopArticle1.Location = New System.Drawing.Point(467, 216)
        Me.lblCategoryTopArticle1.Name = "lblCategoryTopArticle1"
        Me.lblCategoryTopArticle1.Size = New System.Drawing.Size(99, 16)
        Me.lblCategoryTopArticle1.TabIndex = 17
        Me.lblCategoryTopArticle1.Text = "Dynamic Value"
        '
        'lblLabelCategoryTopArticle1
        '
        Me.lblLabelCategoryTopArticle1.AutoSize = True
        Me.lblLabelCategoryTopArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelCategoryTopArticle1.Location = New System.Drawing.Point(403, 216)
        Me.lblLabelCategoryTopArticle1.Name = "lblLabelCategoryTopArticle1"
        Me.lblLabelCategoryTopArticle1.Size = New System.Drawing.Size(66, 16)
        Me.lblLabelCategoryTopArticle1.TabIndex = 16
        Me.lblLabelCategoryTopArticle1.Text = "Category:"
        '
        'lblTimeTopArticle1
        '
        Me.lblTimeTopArticle1.AutoSize = True
        Me.lblTimeTopArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeTopArticle1.Location = New System.Drawing.Point(248, 216)
        Me.lblTimeTopArticle1.Name = "lblTimeTopArticle1"
        Me.lblTimeTopArticle1.Size = New System.Drawing.Size(95, 16)
        Me.lblTimeTopArticle1.TabIndex = 15
        Me.lblTimeTopArticle1.Text = "Dynamic Time"
        '
        'lblLabelTimeSubmittedTopArticle1
        '
        Me.lblLabelTimeSubmittedTopArticle1.AutoSize = True
        Me.lblLabelTimeSubmittedTopArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelTimeSubmittedTopArticle1.Location = New System.Drawing.Point(144, 216)
        Me.lblLabelTimeSubmittedTopArticle1.Name = "lblLabelTimeSubmittedTopArticle1"
        Me.lblLabelTimeSubmittedTopArticle1.Size = New System.Drawing.Size(105, 16)
        Me.lblLabelTimeSubmittedTopArticle1.TabIndex = 14
        Me.lblLabelTimeSubmittedTopArticle1.Text = "Time Submitted:"
        '
        'linklblTopArticle3
        '
        Me.linklblTopArticle3.AutoSize = True
        Me.linklblTopArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linklblTopArticle3.Location = New System.Drawing.Point(144, 432)
        Me.linklblTopArticle3.Name = "linklblTopArticle3"
        Me.linklblTopArticle3.Size = New System.Drawing.Size(131, 18)
        Me.linklblTopArticle3.TabIndex = 13
        Me.linklblTopArticle3.TabStop = True
        Me.linklblTopArticle3.Text = "Dynamic Hyperlink"
        Me.linklblTopArticle3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linklblTopArticle2
        '
        Me.linklblTopArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linklblTopArticle2.Location = New System.Drawing.Point(144, 288)
        Me.linklblTopArticle2.Name = "linklblTopArticle2"
        Me.linklblTopArticle2.Size = New System.Drawing.Size(410, 18)
        Me.linklblTopArticle2.TabIndex = 12
        Me.linklblTopArticle2.TabStop = True
        Me.linklblTopArticle2.Text = "Dynamc Hyperlink"
        Me.linklblTopArticle2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linklblTopArticle1
        '
        Me.linklblTopArticle1.AutoSize = True
        Me.linklblTopArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linklblTopArticle1.Location = New System.Drawing.Point(144, 144)
        Me.linklblTopArticle1.Name = "linklblTopArticle1"
        Me.linklblTopArticle1.Size = New System.Drawing.Size(128, 18)
        Me.linklblTopArticle1.TabIndex = 11
        Me.linklblTopArticle1.TabStop = True
        Me.linklblTopArticle1.Text = "Dynamc Hyperlink"
        Me.linklblTopArticle1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleTopArticles
        '
        Me.lblTitleTopArticles.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleTopArticles.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitleTopArticles.Location = New System.Drawing.Point(16, 64)
        Me.lblTitleTopArticles.Name = "lblTitleTopArticles"
        Me.lblTitleTopArticles.Size = New System.Drawing.Size(184, 40)
        Me.lblTitleTopArticles.TabIndex = 10
        Me.lblTitleTopArticles.Text = "Top Articles! "
        '
        'lblVotesTopArticle3
        '
        Me.lblVotesTopArticle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVotesTopArticle3.Location = New System.Drawing.Point(48, 464)
        Me.lblVotesTopArticle3.Name = "lblVotesTopArticle3"
        Me.lblVotesTopArticle3.Size = New System.Drawing.Size(50, 30)
        Me.lblVotesTopArticle3.TabIndex = 9
        Me.lblVotesTopArticle3.Text = "0"
        Me.lblVotesTopArticle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDislikeTopArticle3
        '
        Me.btnDislikeTopArticle3.BackgroundImage = My.Resources.Resources.dislikeButton
        Me.btnDislikeTopArticle3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDislikeTopArticle3.Location = New System.Drawing.Point(16, 496)
        Me.btnDislikeTopArticle3.Name = "btnDislikeTopArticle3"
        Me.btnDislikeTopArticle3.Size = New System.Drawing.Size(110, 40)
        Me.btnDislikeTopArticle3.TabIndex = 8
        Me.btnDislikeTopArticle3.UseVisualStyleBackColor = True
        '
        'btnLikeTopArticle3
        '
        Me.btnLikeTopArticle3.BackgroundImage = My.Resources.Resources.likeButton
        Me.btnLikeTopArticle3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLikeTopArticle3.Location = New System.Drawing.Point(16, 424)
        Me.btnLikeTopArticle3.Name = "btnLikeTopArticle3"
        Me.btnLikeTopArticle3.Size = New System.Drawing.Size(110, 40)
        Me.btnLikeTopArticle3.TabIndex = 7
        Me.btnLikeTopArticle3.UseVisualStyleBackColor = True
        '
        'lblVotesTopArticle2
        '
        Me.lblVotesTopArticle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVotesTopArticle2.Location = New System.Drawing.Point(48, 320)
        Me.lblVotesTopArticle2.Name = "lblVotesTopArticle2"
        Me.lblVotesTopArticle2.Size = New System.Drawing.Size(50, 30)
        Me.lblVotesTopArticle2.TabIndex = 6
        Me.lblVotesTopArticle2.Text = "0"
        Me.lblVotesTopArticle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDislikeTopArticle2
        '
        Me.btnDislikeTopArticle2.BackgroundImage = My.Resources.Resources.dislikeButton
        Me.btnDislikeTopArticle2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDislikeTopArticle2.Location = New System.Drawing.Point(16, 352)
        Me.btnDislikeTopArticle2.Name = "btnDislikeTopArticle2"
        Me.btnDislikeTopArticle2.Size = New System.Drawing.Size(110, 40)
        Me.btnDislikeTopArticle2.TabIndex = 5
        Me.btnDislikeTopArticle2.UseVisualStyleBackColor = True
        '
        'btnLikeTopArticle2
        '
        Me.btnLikeTopArticle2.BackgroundImage = My.Resources.Resources.likeButton
        Me.btnLikeTopArticle2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLikeTopArticle2.Location = New System.Drawing.Point(16, 280)
        Me.btnLikeTopArticle2.Name = "btnLikeTopArticle2"
        Me.btnLikeTopArticle2.Size = New System.Drawing.Size(110, 40)
        Me.btnLikeTopArticle2.TabIndex = 4
        Me.btnLikeTopArticle2.UseVisualStyleBackColor = True
        '
        'lblVotesTopArticle1
        '
        Me.lblVotesTopArticle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVotesTopArticle1.Location = New System.Drawing.Point(48, 176)
        Me.lblVotesTopArticle1.Name = "lblVotesTopArticle1"
        Me.lblVotesTopArticle1.Size = New System.Drawing.Size(50, 30)
        Me.lblVotesTopArticle1.TabIndex = 3
        Me.lblVotesTopArticle1.Text = "0"
        Me.lblVotesTopArticle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDislikeTopArticle1
        '
        Me.btnDislikeTopArticle1.BackgroundImage = My.Resources.Resources.dislikeButton
        Me.btnDislikeTopArticle1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDislikeTopArticle1.Location = New System.Drawing.Point(16, 208)
        Me.btnDislikeTopArticle1.Name = "btnDislikeTopArticle1"
        Me.btnDislikeTopArticle1.Size = New System.Drawing.Size(110, 40)
        Me.btnDislikeTopArticle1.TabIndex = 2
        Me.btnDislikeTopArticle1.UseVisualStyleBackColor = True
        '
        'btnLikeTopArticle1
        '
        Me.btnLikeTopArticle1.BackgroundImage = My.Resources.Resources.likeButton
        Me.btnLikeTopArticle1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLikeTopArticle1.Location = New System.Drawing.Point(16, 136)
        Me.btnLikeTopArticle1.Name = "btnLikeTopArticle1"
        Me.btnLikeTopArticle1.Size = New System.Drawing.Size(110, 40)
        Me.btnLikeTopArticle1.TabIndex = 1
        Me.btnLikeTopArticle1.UseVisualStyleBackColor = True
        '
        'tabNew
        '
        Me.tabNew.Controls.Add(Me.tabTopArticles)
        Me.tabNew.Controls.Add(Me.tabNewArticles)
        Me.tabNew.Location = New System.Drawing.Point(0, 0)
        Me.tabNew.Name = "tabNew"
        Me.tabNew.SelectedIndex = 0
        Me.tabNew.Size = New System.Drawing.Size(1068, 587)
        Me.tabNew.TabIndex = 1
        '
        'frmArticles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1070, 589)
        Me.Controls.Add(Me.tabNew)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmArticles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Like It or Dislike It!"
        Me.tabNewArticles.ResumeLayout(False)
        Me.tabNewArticles.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTopArticles.ResumeLayout(False)
        Me.tabTopArticles.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNew.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabNewArticles As System.Windows.Forms.TabPage
    Friend WithEvents lblFirstNameNewArticles As System.Windows.Forms.Label
    Friend WithEvents txtTitleForNewArticleSubmission As System.Windows.Forms.TextBox
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents lblLabelTitle As System.Windows.Forms.Label
    Friend WithEvents btnSubmitNewArticle As System.Windows.Forms.Button
    Friend WithEvents lblTitleURL As System.Windows.Forms.Label
    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitleCategory As System.Windows.Forms.Label
    Friend WithEvents lblTitlePostNewArticles As System.Windows.Forms.Label
    Friend WithEvents lblHelloNewArticles As System.Windows.Forms.Label
    Friend WithEvents lblCategoryNewArticle3 As System.Windows.Forms.Label
    Friend WithEvents lblLabelCategoryNewArticle3 As System.Windows.Forms.Label
    Friend WithEvents lblTimeNewArticle3 As System.Windows.Forms.Label
    Friend WithEvents lblLabelTimeSubmittedNewArticle3 As System.Windows.Forms.Label
    Friend WithEvents lblCategoryNewArticle2 As System.Windows.Forms.Label
    Friend WithEvents lblLabelCategoryNewArticle2 As System.Windows.Forms.Label
    Friend WithEvents lblTimeNewArticle2 As System.Windows.Forms.Label
    Friend WithEvents lblLabelTimeSubmittedNewArticle2 As System.Windows.Forms.Label
    Friend WithEvents lblCategoryNewArticle1 As System.Windows.Forms.Label
    Friend WithEvents lblLabelCategoryNewArticle1 As System.Windows.Forms.Label
    Friend WithEvents lblTimeNewArticle1 As System.Windows.Forms.Label
    Friend WithEvents lblLabelTimeSubmittedNewArticle1 As System.Windows.Forms.Label
    Friend WithEvents linklblNewArticle3 As System.Windows.Forms.LinkLabel
    Friend WithEvents linklblNewArticle2 As System.Windows.Forms.LinkLabel
    Friend WithEvents linklblNewArticle1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTitleNewArticles As System.Windows.Forms.Label
    Friend WithEvents lblVotesNewArticle3 As System.Windows.Forms.Label
    Friend WithEvents lblVotesNewArticle2 As System.Windows.Forms.Label
    Friend WithEvents lblVotesNewArticle1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnDislikeNewArticle3 As System.Windows.Forms.Button
    Friend WithEvents btnLikeNewArticle3 As System.Windows.Forms.Button
    Friend WithEvents btnDislikeNewArticle2 As System.Windows.Forms.Button
    Friend WithEvents btnLikeNewArticle2 As System.Windows.Forms.Button
    Friend WithEvents btnDislikeNewArticle1 As System.Windows.Forms.Button
    Friend WithEvents btnLikeNewArticle1 As System.Windows.Forms.Button
    Friend WithEvents tabTopArticles As System.Windows.Forms.TabPage
    Friend WithEvents lblFirstNameTopArticles As System.Windows.Forms.Label
    Friend WithEvents lblHelloTopArticles As System.Windows.Forms.Label
    Friend WithEvents lblCategoryTopArticle3 As System.Windows.Forms.Label
    Friend WithEvents lblLabelCategoryTopArticle3 As System.Windows.Forms.Label
    Friend WithEvents lblTimeTopArticle3 As System.Windows.Forms.Label
    Friend WithEvents lblLabelTimeSubmittedTopArticle3 As System.Windows.Forms.Label
    Friend WithEvents lblCategoryTopArticle2 As System.Windows.Forms.Label
    Friend WithEvents lblLabelCategoryTopArticle2 As System.Windows.Forms.Label
    Friend WithEvents lblTimeTopArticle2 As System.Windows.Forms.Label
    Friend WithEvents lblLabelTimeSubmittedTopArticle2 As System.Windows.Forms.Label
    Friend WithEvents lblCategoryTopArticle1 As System.Windows.Forms.Label
    Friend WithEvents lblLabelCategoryTopArticle1 As System.Windows.Forms.Label
    Friend WithEvents lblTimeTopArticle1 As System.Windows.Forms.Label
    Friend WithEvents lblLabelTimeSubmittedTopArticle1 As System.Windows.Forms.Label
    Friend WithEvents linklblTopArticle3 As System.Windows.Forms.LinkLabel
    Friend WithEvents linklblTopArticle2 As System.Windows.Forms.LinkLabel
    Friend WithEvents linklblTopArticle1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTitleTopArticles As System.Windows.Forms.Label
    Friend WithEvents lblVotesTopArticle3 As System.Windows.Forms.Label
    Friend WithEvents btnDislikeTopArticle3 As System.Windows.Forms.Button
    Friend WithEvents btnLikeTopArticle3 As System.Windows.Forms.Button
    Friend WithEvents lblVotesTopArticle2 As System.Windows.Forms.Label
    Friend WithEvents btnDislikeTopArticle2 As System.Windows.Forms.Button
    Friend WithEvents btnLikeTopArticle2 As System.Windows.Forms.Button
    Friend WithEvents lblVotesTopArticle1 As System.Windows.Forms.Label
    Friend WithEvents btnDislikeTopArticle1 As System.Windows.Forms.Button
    Friend WithEvents btnLikeTopArticle1 As System.Windows.Forms.Button
    Friend WithEvents tabNew As System.Windows.Forms.TabControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtDescriptionForNewArticle As System.Windows.Forms.RichTextBox
    Friend WithEvents lblNewArticleDescription As System.Windows.Forms.Label
    Friend WithEvents lblNewArticleDescription3 As System.Windows.Forms.Label
    Friend WithEvents lblNewArticleDescription2 As System.Windows.Forms.Label
    Friend WithEvents lblNewArticleDescription1 As System.Windows.Forms.Label
    Friend WithEvents lblTopArticleDescription3 As System.Windows.Forms.Label
    Friend WithEvents lblTopArticleDescription2 As System.Windows.Forms.Label
    Friend WithEvents lblTopArticleDescription1 As System.Windows.Forms.Label
End Class
