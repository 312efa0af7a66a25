Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents LblSumWorthInPrecent As System.Windows.Forms.Label
    Friend WithEvents txtCombustionDrive As System.Windows.Forms.TextBox
    Friend WithEvents txtImpulseDrive As System.Windows.Forms.TextBox
    Friend WithEvents txtIntergalacticResearchNetwork As System.Windows.Forms.TextBox
    Friend WithEvents lblResearchesWorthInPercent As System.Windows.Forms.Label
End Class
