Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents pictBxC4 As System.Windows.Forms.PictureBox
    Friend WithEvents pictBxC5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblS4 As System.Windows.Forms.Label
    Friend WithEvents lblS5 As System.Windows.Forms.Label
    Friend WithEvents lblS6 As System.Windows.Forms.Label
    Friend WithEvents lblS7 As System.Windows.Forms.Label
    Friend WithEvents lblS8 As System.Windows.Forms.Label
    Friend WithEvents lblS9 As System.Windows.Forms.Label
    Friend WithEvents progBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents pnlRight4 As System.Windows.Forms.Panel
    Friend WithEvents lblC41 As System.Windows.Forms.Label
    Friend WithEvents lblC42 As System.Windows.Forms.Label
    Friend WithEvents pictBxC42 As System.Windows.Forms.PictureBox
    Friend WithEvents pictBxC43 As System.Windows.Forms.PictureBox
    Friend WithEvents pictBxC44 As System.Windows.Forms.PictureBox
    Friend WithEvents pictBxC45 As System.Windows.Forms.PictureBox
    Friend WithEvents lblFolderC41 As System.Windows.Forms.Label
    Friend WithEvents pictBxFolderC41 As System.Windows.Forms.PictureBox
    Friend WithEvents lblFolderC42 As System.Windows.Forms.Label
    Friend WithEvents pictBxFolderC42 As System.Windows.Forms.PictureBox
    Friend WithEvents lblFolderC43 As System.Windows.Forms.Label
    Friend WithEvents pictBxFolderC43 As System.Windows.Forms.PictureBox
    Friend WithEvents lblFolderC44 As System.Windows.Forms.Label
    Friend WithEvents pictBxFolderC44 As System.Windows.Forms.PictureBox
    Friend WithEvents cmBxC5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblC51 As System.Windows.Forms.Label
    Friend WithEvents lblC52 As System.Windows.Forms.Label
    Friend WithEvents pictBxC51 As System.Windows.Forms.PictureBox
    Friend WithEvents pictBxC52 As System.Windows.Forms.PictureBox
    Friend WithEvents lblFolderC51 As System.Windows.Forms.Label
    Friend WithEvents pictBxFolderC51 As System.Windows.Forms.PictureBox
    Friend WithEvents lblFolderC52 As System.Windows.Forms.Label
    Friend WithEvents pictBxFolderC52 As System.Windows.Forms.PictureBox
    Friend WithEvents txtBxC41 As System.Windows.Forms.TextBox
    Friend WithEvents lblC53 As System.Windows.Forms.Label
    Friend WithEvents txtBxC42 As System.Windows.Forms.TextBox
    Friend WithEvents txtBxC4171 As System.Windows.Forms.TextBox
    Friend WithEvents txtBxC4172 As System.Windows.Forms.TextBox
    Friend WithEvents txtBxC42171 As System.Windows.Forms.TextBox
    Friend WithEvents txtBxC42172 As System.Windows.Forms.TextBox
    Friend WithEvents txtBxC51 As System.Windows.Forms.TextBox
End Class
