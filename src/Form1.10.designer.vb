Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents btnTop7 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnTop6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnTop5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnTop4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnTop3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnTop2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pbMyImage As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonLinkLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents rtbTemp As System.Windows.Forms.RichTextBox
    Friend WithEvents KryptonCheckSet1 As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Friend WithEvents btnSearch As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents tbSearch As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents btnSearchend As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lbSearch As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonLabel33 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonLabel65 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TabAutologinBrowser As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel49 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonLabel50 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonLabel47 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonLabel53 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonLabel66 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonLabel67 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonWrapLabel
    Friend WithEvents languague As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonButton25 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents saveNowChanges As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Private WithEvents KryptonButton12 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents hbtnUložit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LayoutCorY As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents KryptonLabel64 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LayoutCorX As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
End Class
