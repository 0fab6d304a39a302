<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Projiciranje
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents _TRIKOTNIK_XC As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents _TRIKOTNIK_ZB As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents _TRIKOTNIK_XA As System.Windows.Forms.TextBox
    Friend WithEvents _TRIKOTNIK_YB As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents _TRIKOTNIK_YA As System.Windows.Forms.TextBox
    Friend WithEvents _TRIKOTNIK_XB As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents _TRIKOTNIK_ZA As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents _FUNKCIJA_n As System.Windows.Forms.TextBox
    Friend WithEvents _FUNKCIJA_m As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents _FUNKCIJA_r As System.Windows.Forms.TextBox
    Friend WithEvents _FUNKCIJA_q As System.Windows.Forms.TextBox
    Friend WithEvents _FUNKCIJA_p As System.Windows.Forms.TextBox
    Friend WithEvents _FUNKCIJA_TIP As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents _KROG_RAVNINA As System.Windows.Forms.ComboBox
    Friend WithEvents PRIVZETO As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Merilo As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Podatki2 As System.Windows.Forms.Label
    Friend WithEvents Podatki3 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents _FUNKCIJA_ENACBA As System.Windows.Forms.PictureBox
    Friend WithEvents _KROG_ENACBA As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_ODSTRANI As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents _TOCKA_IME As System.Windows.Forms.TextBox
    Friend WithEvents Label_kf As System.Windows.Forms.Label
    Friend WithEvents Button_IZVOZI As System.Windows.Forms.Button
    Friend WithEvents CheckBox_G As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_alfa As System.Windows.Forms.Label
    Friend WithEvents Label_beta As System.Windows.Forms.Label
    Friend WithEvents Label_gama As System.Windows.Forms.Label
    Friend WithEvents RadioButton_izometricna As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_trimetricna As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_dimetricna As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_alfa As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_k As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_kabinetna As System.Windows.Forms.Button
    Friend WithEvents Button_kavalirska As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label

    'kontruktor objektov razreda tocka za tri doubles spremenljivke in string, ki se pojavi pri izrisu posamezne točke
    Dim O As Tocka = New Tocka(0, 0, 0, "", False)
    Dim T0 As Tocka = New Tocka(0, 0, 0, "", False)
    Dim K As Tocka = New Tocka(30, 30, 30, "", False)
    Dim G As Tocka = New Tocka(0, 0, 0, "", False)


    Dim f As Double = 100 'oddaljenost ravnine od kamere (za 100 daje najboljše rezultate)
    Dim d As Double = 2 'razdalja med ravninama
    Dim za_ravnino As Boolean = False 'preverjanje ali že obstaja ravnina
    Dim Tip_Projekcije As TipProjekcije = TipProjekcije.Perspektivna
    Dim alfa As Double = 0.2 'kot pri poševni projekciji
    Dim k_skrajsave As Double = 0.2 'faktor skrčitve pri poševni projekciji
    Dim OznacenObjekt As Object = Nothing 'oznacen objekt pri rocnem vnosu
    Dim merilo As Short = 2 'vrednost merila z s kotero bomo risali
    Dim w As Integer 'sirina delovnega okna 
    Dim h As Integer 'visina delovnega okna
    Dim Pi As Ravnina 'referencna ravnina
    Dim n As Vektor 'normalni vektor ravnine
    Dim S As Tocka_ = New Tocka_(0, 0, 0) 'referencna tocka ravnine, izhodis\sce ravnine
    Dim fi_0 As Double 'first rotation angle - azimut 
    Dim theta_0 As Double 'second rotation angle - elevacija
    Dim x_offset As Double '2D offset for painting
    Dim y_offset As Double '2D offset for painting
    Dim time As New Stopwatch 'od odharka programa naprej
    Dim Izvozi As Boolean = False 'pogoj za izvoz slike v .png file
    Dim pisava_tock As New Font("Arial Narrow", 15) 'pisava imen točk
    Dim pisava_osi As New Font("Arial", 15) 'pisava oznak osi
    Dim OP As ObjektiProjiciranja 'objekt v katerem je zapisan nahajajo vsi objekti ki jih bomo projecirali
    Dim Objekti As New ArrayList() 'namestamo točke v to tabelo
    Dim levi_klik As Boolean = False 'beleži ali je slučajno kliknjen levi klik
    Dim desni_klik As Boolean = False 'beleži ali je slučajno kliknjen desni klik
    Dim p1 As New Point 'trenutna pozicija miske

    Public Sub New()
        InitializeComponent()
    End Sub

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

End Class
