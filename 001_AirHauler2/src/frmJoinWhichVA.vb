''' <summary>
''' Asks which of the pilot's VAs to use. VA_Check_Existing_Company fills ComboBoxEdit1 and reads
''' its SelectedIndex after OK.
''' </summary>
Public Class frmJoinWhichVA

End Class
