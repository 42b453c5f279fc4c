' Holds Click handlers for a Windows Forms form, bound by Handles clauses to a left series
' (SeitlichL…) and a right series (SeitlichR…) of numbered controls. Every handler body is empty,
' so a click reaches its handler and returns without touching any state. No handler calls another,
' and none needs to be called in a set order. For a Handles clause to compile, its control must be
' a WithEvents field of this class.
Partial Public Class GP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The method name says PictureBox7, but the Handles clause binds it to SeitlichL6's Click. The
    ''' clause, not the name, decides which control's event arrives, so renaming a control means
    ''' editing the clause.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL6.Click


    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so nothing here attaches it to the form's Load event. It
    ''' runs only if it is attached with AddHandler.
    ''' </summary>
    Private Sub Form22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

  ''' <summary>
  ''' The right-side handlers named PictureBoxN are bound to SeitlichR(31−N). For example,
  ''' PictureBox2 maps to R29 (31−2) and PictureBox17 maps to R14 (31−17). This pattern holds for
  ''' every PictureBoxN handler bound to a SeitlichR control.
  ''' </summary>
  Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR29.Click

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR28.Click

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR27.Click

    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR26.Click

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR25.Click

    End Sub

    ''' <summary>
    ''' The _1 suffix keeps this name distinct from PictureBox7_Click above, which handles
    ''' SeitlichL6. This method instead receives SeitlichR24's clicks, following 31−7=24.
    ''' </summary>
    Private Sub PictureBox7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR24.Click

    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR19.Click

    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR18.Click

    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR17.Click

    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR16.Click

    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR15.Click

    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR14.Click

    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR9.Click

    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR8.Click

    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR7.Click

    End Sub

    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR6.Click

    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR5.Click

    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR4.Click

    End Sub

    ''' <summary>
    ''' From here the left-side handlers take their control's own name, so name and Handles target
    ''' agree, for example SeitlichL30_Click and SeitlichL30.
    ''' </summary>
    Private Sub SeitlichL30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL30.Click

    End Sub

    Private Sub SeitlichL29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL29.Click

    End Sub

    Private Sub SeitlichL28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL28.Click

    End Sub

    Private Sub SeitlichL27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL27.Click

    End Sub

    Private Sub SeitlichL26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL26.Click

    End Sub

    Private Sub SeitlichL25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL25.Click

    End Sub

    Private Sub SeitlichL24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL24.Click

    End Sub

    Private Sub SeitlichL19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL19.Click

    End Sub

    Private Sub SeitlichL18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL18.Click

    End Sub

    Private Sub SeitlichL17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL17.Click

    End Sub

    Private Sub SeitlichL16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL16.Click

    End Sub

    Private Sub SeitlichL15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL15.Click

    End Sub

    Private Sub SeitlichL14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL14.Click

    End Sub

    Private Sub SeitlichL9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL9.Click

    End Sub

    Private Sub SeitlichL8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL8.Click

    End Sub

    Private Sub SeitlichL7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL7.Click

    End Sub

    Private Sub SeitlichL5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL5.Click

    End Sub

    Private Sub SeitlichL4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL4.Click

    End Sub

    ''' <summary>
    ''' These follow the same 31−N mapping as the earlier right-side handlers: PictureBox1 maps to
    ''' R30 and PictureBox28 maps to R3.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR30.Click

    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR23.Click

    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR13.Click

    End Sub

    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichR3.Click

    End Sub

    Private Sub SeitlichL23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL23.Click

    End Sub

    Private Sub SeitlichL13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL13.Click
    End Sub

    Private Sub SeitlichL3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeitlichL3.Click

    End Sub

    ''' <summary>
    ''' With no Handles clause, no event in this class reaches this method unless AddHandler
    ''' attaches it.
    ''' </summary>
    Private Sub PictureBox56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 

    End Sub
  ''' <summary>
  ''' This is separate from PictureBox8_Click, which receives SeitlichR23's clicks. Because it has
  ''' no Handles clause, it is bound to no control here.
  ''' </summary>
  Private Sub PictureBox8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
     
  End Sub

  ''' <summary>
  ''' The parameters omit ByVal, but Visual Basic passes by value by default. The signature
  ''' therefore still matches the EventHandler delegate that Label5.Click requires.
  ''' </summary>
  Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click

    End Sub
  End Class
