' Declares the form's controls as Friend WithEvents fields, so code anywhere in this assembly can
' reach them and methods of FrmMain can subscribe to their events through Handles clauses; each
' field holds Nothing until a control is assigned to it.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Properties "
    ''' <summary>
    ''' Because the field is WithEvents, assigning a new dialog to it moves any Handles-bound
    ''' handlers to the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BtnSelect As System.Windows.Forms.Button
    ''' <summary>
    ''' Field declaration order has no effect on layout, tab order or stacking; those come from the
    ''' properties set on each control and the order controls are added to the form.
    ''' </summary>
    Friend WithEvents PB5 As System.Windows.Forms.PictureBox
    Friend WithEvents LblOv6 As System.Windows.Forms.Label
    Friend WithEvents LblOv6Info As System.Windows.Forms.Label
    Friend WithEvents BtnCnfg6 As System.Windows.Forms.Button
    Friend WithEvents LblS6Info As System.Windows.Forms.Label
    Friend WithEvents LblOv5 As System.Windows.Forms.Label
    Friend WithEvents PB4 As System.Windows.Forms.PictureBox
    Friend WithEvents LblOv5Info As System.Windows.Forms.Label
    Friend WithEvents PB3 As System.Windows.Forms.PictureBox
    Friend WithEvents LblS5Info As System.Windows.Forms.Label
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblOv3 As System.Windows.Forms.Label
    Friend WithEvents PB9 As System.Windows.Forms.PictureBox
    Friend WithEvents LblOv3Info As System.Windows.Forms.Label
    Friend WithEvents PB7 As System.Windows.Forms.PictureBox
    Friend WithEvents LblS3Info As System.Windows.Forms.Label
    Friend WithEvents PB6 As System.Windows.Forms.PictureBox
    Friend WithEvents LblS3 As System.Windows.Forms.Label
    Friend WithEvents PB8 As System.Windows.Forms.PictureBox
    Friend WithEvents LblOv2 As System.Windows.Forms.Label
    Friend WithEvents PB10 As System.Windows.Forms.PictureBox
    Friend WithEvents LblOv2Info As System.Windows.Forms.Label
    Friend WithEvents PB11 As System.Windows.Forms.PictureBox
    Friend WithEvents LblS2Info As System.Windows.Forms.Label
    Friend WithEvents PB12 As System.Windows.Forms.PictureBox
    Friend WithEvents PB13 As System.Windows.Forms.PictureBox
    Friend WithEvents PB14 As System.Windows.Forms.PictureBox
    Friend WithEvents PB15 As System.Windows.Forms.PictureBox
    Friend WithEvents PB16 As System.Windows.Forms.PictureBox
    Friend WithEvents PB17 As System.Windows.Forms.PictureBox
    Friend WithEvents PB18 As System.Windows.Forms.PictureBox
    Friend WithEvents PB19 As System.Windows.Forms.PictureBox
    Friend WithEvents PB20 As System.Windows.Forms.PictureBox
    Friend WithEvents PB21 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Renaming any of these fields breaks every Handles clause that names the old field.
    ''' </summary>
    Friend WithEvents PB22 As System.Windows.Forms.PictureBox
#End Region

End Class
