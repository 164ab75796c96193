''' <summary>
''' Switches the form between steel profile types. Each button handler copies images from other
''' picture boxes on the form into the shared display boxes, and fills the text boxes with one or
''' two steel grade names and their strengths. The handlers keep no state of their own: the
''' controls' text, images and visibility are the only state. Each click overwrites only what its
''' handler sets, so anything it leaves alone keeps the value from the previous click. Strength
''' values are fixed text literals, not computed.
''' </summary>
Public Class frmAceros

    ''' <summary>
    ''' Shows only the table image and hides the logo and courtesy label. It leaves pbxTextoPerfil
    ''' and every grade and strength text box as the last profile button set them.
    ''' </summary>
    Private Sub btnTabla_Click(sender As Object, e As EventArgs) Handles btnTabla.Click
        lblCortesia1.Visible = False
        pbxLogo1.Visible = False
        pbxTabla.Visible = True
        ' Every handler reuses pbxTabla, so its image, size mode and position are all reset here
        ' rather than relied on from a previous click.
        pbxTabla.Image = pbxTabla2.Image
        pbxTabla.SizeMode = PictureBoxSizeMode.AutoSize
        ' With AutoSize the box takes the image's own size, so only the top-left corner is set.
        ' This table sits at x 472, while profile photos use 497, or 600 for btnOC.
        pbxTabla.Location = New Point(472, 7)
    End Sub

    ''' <summary>
    ''' Profile handlers share one pattern. They set logo and courtesy visibility, put the profile's
    ''' text image in pbxTextoPerfil and its photo in pbxTabla, then fill the first grade. When the
    ''' profile lists two grades, they also show and fill the second-grade controls.
    ''' </summary>
    Private Sub btnIR_Click(sender As Object, e As EventArgs) Handles btnIR.Click
        lblCortesia1.Visible = False
        pbxLogo1.Visible = False
        pbxTextoPerfil.Image = pbxIR.Image
        pbxTextoPerfil.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTextoPerfil.Visible = True
        pbxTabla.Visible = True
        pbxTabla.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTabla.Location = New Point(497, 7)
        pbxTabla.Image = pbxFotoIR.Image
        ' Each grade needs four strings: Fy and Fu, each in kg/cm2 and in MPa.
        txtAcero1.Text = "A-572 Gr-50"
        txtAcero2.Visible = True
        txtFy2.Visible = True
        txtFu2.Visible = True
        txtFy2Int.Visible = True
        txtFu2Int.Visible = True
        lblFy2.Visible = True
        lblFu2.Visible = True
        txtAcero2.Text = "A-992"
        ' The kg/cm2 and MPa strings are separate literals with no conversion between them.
        ' Changing one unit means changing its partner too, for example 3,515 kg/cm2 alongside 345
        ' MPa.
        txtFy1.Text = "3,515 kg/cm2"
        txtFy1Int.Text = "345 MPa"
        txtFu1.Text = "4,570 kg/cm2"
        txtFu1Int.Text = "450 MPa"
        txtFy2.Text = "3,515 kg/cm2"
        txtFy2Int.Text = "345 MPa"
        txtFu2.Text = "4,570 kg/cm2"
        txtFu2Int.Text = "450 MPa"
    End Sub

    ''' <summary>
    ''' Single-grade profile: the logo takes pbxLogoSolana's image, and all second-grade controls
    ''' are hidden.
    ''' </summary>
    Private Sub btnIS_Click(sender As Object, e As EventArgs) Handles btnIS.Click
        lblCortesia1.Visible = True
        pbxLogo1.Visible = True
        pbxLogo1.Image = pbxLogoSolana.Image
        pbxTextoPerfil.Image = pbxIS.Image
        pbxTextoPerfil.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTabla.Location = New Point(497, 7)
        pbxTextoPerfil.Visible = True
        pbxTabla.Visible = True
        pbxTabla.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTabla.Image = pbxFotoIE.Image
        txtAcero1.Text = "A-36"
        ' Hiding leaves txtAcero2 and the second-grade strength texts holding whatever a previous
        ' click wrote. Any handler that shows them again must also overwrite their text, as the
        ' two-grade handlers do.
        txtAcero2.Visible = False
        txtFy2.Visible = False
        txtFu2.Visible = False
        txtFy2Int.Visible = False
        txtFu2Int.Visible = False
        lblFy2.Visible = False
        lblFu2.Visible = False
        ' Only the first grade's four strings are set, since the second set is hidden.
        txtFy1.Text = "2,530 kg/cm2"
        txtFy1Int.Text = "250 MPa"
        txtFu1.Text = "4,080 kg/cm2"
        txtFu1Int.Text = "400 MPa"
    End Sub

    ''' <summary>
    ''' Same two grades and values as btnLI, but the logo and courtesy label stay hidden.
    ''' </summary>
    Private Sub btnCE_Click(sender As Object, e As EventArgs) Handles btnCE.Click
        lblCortesia1.Visible = False
        pbxLogo1.Visible = False
        pbxTextoPerfil.Image = pbxCE.Image
        pbxTextoPerfil.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTextoPerfil.Visible = True
        txtAcero1.Text = "A-36"
        pbxTabla.Visible = True
        pbxTabla.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTabla.Location = New Point(497, 7)
        pbxTabla.Image = pbxFotoCE.Image
        txtAcero2.Visible = True
        txtFy2.Visible = True
        txtFu2.Visible = True
        txtFy2Int.Visible = True
        txtFu2Int.Visible = True
        lblFy2.Visible = True
        lblFu2.Visible = True
        txtAcero2.Text = "A-529 Gr-50"
        txtFy1.Text = "2,530 kg/cm2"
        txtFy1Int.Text = "250 MPa"
        txtFu1.Text = "4,080 kg/cm2"
        txtFu1Int.Text = "400 MPa"
        txtFy2.Text = "3,515 kg/cm2"
        txtFy2Int.Text = "345 MPa"
        txtFu2.Text = "4,920 kg/cm2"
        txtFu2Int.Text = "485 MPa"
    End Sub

    ''' <summary>
    ''' Only the logo image, the profile text image and the photo differ from btnCE.
    ''' </summary>
    Private Sub btnLI_Click(sender As Object, e As EventArgs) Handles btnLI.Click
        lblCortesia1.Visible = True
        pbxLogo1.Visible = True
        pbxLogo1.Image = pbxLogoAlonso.Image
        pbxTextoPerfil.Image = pbxLI.Image
        pbxTextoPerfil.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTextoPerfil.Visible = True
        pbxTabla.Visible = True
        pbxTabla.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTabla.Location = New Point(497, 7)
        pbxTabla.Image = pbxFotoLI.Image
        txtAcero1.Text = "A-36"
        txtAcero2.Visible = True
        txtFy2.Visible = True
        txtFu2.Visible = True
        txtFy2Int.Visible = True
        txtFu2Int.Visible = True
        lblFy2.Visible = True
        lblFu2.Visible = True
        txtAcero2.Text = "A-529 Gr-50"
        txtFy1.Text = "2,530 kg/cm2"
        txtFy1Int.Text = "250 MPa"
        txtFu1.Text = "4,080 kg/cm2"
        txtFu1Int.Text = "400 MPa"
        txtFy2.Text = "3,515 kg/cm2"
        txtFy2Int.Text = "345 MPa"
        txtFu2.Text = "4,920 kg/cm2"
        txtFu2Int.Text = "485 MPa"
    End Sub

    ''' <summary>
    ''' Grades and strengths match btnOC. Only the logo source, the two images and the photo
    ''' position differ.
    ''' </summary>
    Private Sub btnOR_Click(sender As Object, e As EventArgs) Handles btnOR.Click
        lblCortesia1.Visible = True
        pbxLogo1.Visible = True
        pbxLogo1.Image = pbxLogoTrade.Image
        pbxTextoPerfil.Image = pbxOR.Image
        pbxTextoPerfil.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTextoPerfil.Visible = True
        pbxTabla.Visible = True
        pbxTabla.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTabla.Location = New Point(497, 7)
        pbxTabla.Image = pbxFotoOR.Image
        txtAcero1.Text = "A-500"
        txtFy2.Visible = True
        txtFu2.Visible = True
        txtFy2Int.Visible = True
        txtFu2Int.Visible = True
        lblFy2.Visible = True
        lblFu2.Visible = True
        txtAcero2.Visible = True
        txtAcero2.Text = "A-501"
        txtFy1.Text = "3,235 kg/cm2"
        txtFy1Int.Text = "315 MPa"
        txtFu1.Text = "4,360 kg/cm2"
        txtFu1Int.Text = "425 MPa"
        txtFy2.Text = "2,530 kg/cm2"
        txtFy2Int.Text = "250 MPa"
        txtFu2.Text = "4,080 kg/cm2"
        txtFu2Int.Text = "400 MPa"
    End Sub

    ''' <summary>
    ''' The photo sits further right at x 600, and the logo comes from pbxLogoNielsen, which btnOS
    ''' also uses.
    ''' </summary>
    Private Sub btnOC_Click(sender As Object, e As EventArgs) Handles btnOC.Click
        lblCortesia1.Visible = True
        pbxLogo1.Visible = True
        pbxLogo1.Image = pbxLogoNielsen.Image
        pbxTextoPerfil.Image = pbxOC.Image
        pbxTextoPerfil.SizeMode = PictureBoxSizeMode.AutoSize
        ' Setting Location before the image is assigned still places the box correctly, because
        ' AutoSize resizes around the existing top-left corner.
        pbxTabla.Location = New Point(600, 7)
        pbxTextoPerfil.Visible = True
        pbxTabla.Visible = True
        pbxTabla.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTabla.Image = pbxFotoOC.Image
        txtAcero1.Text = "A-500"
        txtFy2.Visible = True
        txtFu2.Visible = True
        txtFy2Int.Visible = True
        txtFu2Int.Visible = True
        lblFy2.Visible = True
        lblFu2.Visible = True
        txtAcero2.Visible = True
        txtAcero2.Text = "A-501"
        txtFy1.Text = "3,235 kg/cm2"
        txtFy1Int.Text = "315 MPa"
        txtFu1.Text = "4,360 kg/cm2"
        txtFu1Int.Text = "425 MPa"
        txtFy2.Text = "2,530 kg/cm2"
        txtFy2Int.Text = "250 MPa"
        txtFu2.Text = "4,080 kg/cm2"
        txtFu2Int.Text = "400 MPa"
    End Sub

    ''' <summary>
    ''' Single-grade handler like btnIS, differing only in the logo source and the two images.
    ''' </summary>
    Private Sub btnOS_Click(sender As Object, e As EventArgs) Handles btnOS.Click
        lblCortesia1.Visible = True
        pbxLogo1.Visible = True
        pbxLogo1.Image = pbxLogoNielsen.Image
        pbxTextoPerfil.Image = pbxOS.Image
        pbxTextoPerfil.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTextoPerfil.Visible = True
        pbxTabla.Visible = True
        pbxTabla.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTabla.Location = New Point(497, 7)
        pbxTabla.Image = pbxFotoOS.Image
        txtAcero1.Text = "A-36"
        txtAcero2.Visible = False
        txtFy2.Visible = False
        txtFu2.Visible = False
        txtFy2Int.Visible = False
        txtFu2Int.Visible = False
        lblFy2.Visible = False
        lblFu2.Visible = False
        txtFy1.Text = "2,530 kg/cm2"
        txtFy1Int.Text = "250 MPa"
        txtFu1.Text = "4,080 kg/cm2"
        txtFu1Int.Text = "400 MPa"
    End Sub

    ''' <summary>
    ''' Same grades and strengths as btnIR, with its own profile text image and the pbxFotoT photo.
    ''' </summary>
    Private Sub btnTR_Click(sender As Object, e As EventArgs) Handles btnTR.Click
        lblCortesia1.Visible = False
        pbxLogo1.Visible = False
        pbxTextoPerfil.Image = pbxTR.Image
        pbxTextoPerfil.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTextoPerfil.Visible = True
        pbxTextoPerfil.Visible = True
        pbxTabla.Visible = True
        pbxTabla.SizeMode = PictureBoxSizeMode.AutoSize
        pbxTabla.Location = New Point(497, 7)
        pbxTabla.Image = pbxFotoT.Image
        txtAcero1.Text = "A-572 Gr-50"
        txtAcero2.Visible = True
        txtFy2.Visible = True
        txtFu2.Visible = True
        txtFy2Int.Visible = True
        txtFu2Int.Visible = True
        lblFy2.Visible = True
        lblFu2.Visible = True
        txtAcero2.Text = "A-992"
        txtFy1.Text = "3,515 kg/cm2"
        txtFy1Int.Text = "345 MPa"
        txtFu1.Text = "4,570 kg/cm2"
        txtFu1Int.Text = "450 MPa"
        txtFy2.Text = "3,515 kg/cm2"
        txtFy2Int.Text = "345 MPa"
        txtFu2.Text = "4,570 kg/cm2"
        txtFu2Int.Text = "450 MPa"
    End Sub
End Class
