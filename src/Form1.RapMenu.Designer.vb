Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ImmortalTechniueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents The3rdWorldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevolutionaryVolume1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevolutionaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiabolicalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiarAndAThiefToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VinniePazToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeasonOfTheAssasinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JediMindTricksToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHistoryOfViolenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServantsInHeavenKingsInHellToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisionsOfGandhiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaCircleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents The360DealToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HazeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnceUponATimeInLondonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MohammedYahyaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LuvolutionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConflictToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link2ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TalibKweliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
