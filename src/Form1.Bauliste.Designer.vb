Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ArztToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GalgenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KircheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BadehausToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HochschuleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TheaterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchlossToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KathedraleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DenkmalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TriumphbogenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FischerhütteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kontor1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kontor2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KleineWerftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kontor3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kontor4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrosseWerftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JagdhütteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchaffarmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForsthausToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WaldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RinderfarmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabakplantageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabakfeldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WeingutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WeinstöckeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZuckerrohrplantageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZuckerrohrfeldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GewürzplantageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GewürzfeldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetreidefarmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetreidefeldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaumwollplantageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaumwollfeldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KakaoplantageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KakaofeldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebstubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
