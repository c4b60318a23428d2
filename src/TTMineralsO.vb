' A form whose close button only hides it and whose process button assigns fixed numbers to shared
' variables from the imported modules.
Imports EveMinerTool.Var
Imports EveMinerTool.CalcM
Public Class TTMineralsO
   Private Sub TTMineralsO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
   End Sub
   Private Sub TTmineralsO_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
      e.Cancel = True 'keep form instance in memory
      ' Closing acts like hiding, so the same instance can be shown again.
      Me.Hide()

   End Sub
   ''' <summary>
   ''' Each value is overwritten with a constant, so repeated clicks give the same result.
   ''' </summary>
   Private Sub MProcessButton_Click(sender As Object, e As EventArgs) Handles MProcessButton.Click
      VeldRef = 333
      ScorRef = 333
      PyroRef = 333
      PlagioRef = 333
      KernRef = 400
      OmbRef = 500
      JaspRef = 500
      HemoRef = 500
      HedbRef = 500
      GneiRef = 400
      OchrRef = 400
      SpodRef = 250
      CrokRef = 250
      BistRef = 200
      ArkoRef = 200
      MercoRef = 250
   End Sub
End Class
