Partial Class WideOpen
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents pbFunWideWeb As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents pbBottom As System.Windows.Forms.PictureBox
    Friend WithEvents pbRight As System.Windows.Forms.PictureBox
    Friend WithEvents pbLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pbEmergency As System.Windows.Forms.PictureBox
    Friend WithEvents pbLansanix As System.Windows.Forms.PictureBox
    Friend WithEvents pbMall As System.Windows.Forms.PictureBox
    Friend WithEvents pbSports As System.Windows.Forms.PictureBox
    Friend WithEvents pbSchool As System.Windows.Forms.PictureBox
    Friend WithEvents pbMovies As System.Windows.Forms.PictureBox
    Friend WithEvents pbSocial As System.Windows.Forms.PictureBox
    Friend WithEvents pbGames As System.Windows.Forms.PictureBox
    Friend WithEvents pbTickets As System.Windows.Forms.PictureBox
    Friend WithEvents pbMusic As System.Windows.Forms.PictureBox
    Friend WithEvents pbOff As System.Windows.Forms.PictureBox
    Friend WithEvents pbGes As System.Windows.Forms.PictureBox
    Friend WithEvents pbShop As System.Windows.Forms.PictureBox
    Friend WithEvents pbMail As System.Windows.Forms.PictureBox
    Friend WithEvents wbCenter As System.Windows.Forms.WebBrowser
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TmrHideCaption As System.Windows.Forms.Timer
    Friend WithEvents pbVolDown As System.Windows.Forms.PictureBox
    Friend WithEvents pbVolUp As System.Windows.Forms.PictureBox
    Friend WithEvents pbSearch As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
