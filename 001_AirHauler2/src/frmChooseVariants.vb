' Lets the user choose which entries of a passed-in array to keep. The constructor stores the
' array, Load lists its non-Nothing entries all checked, one button inverts every check, and the
' other blanks variantName entries for unchecked rows and returns OK.
Imports DevExpress.XtraEditors

Public Class frmChooseVariants

    ''' <summary>
    ''' Set only by the constructor and read on Load.
    ''' </summary>
    Dim myVars As Array

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim totalcount As Integer = 0

        ' With no items the bound is -1, so the loop never runs.
        totalcount = myVarCheck.Items.Count - 1

        For i = 0 To totalcount

            If myVarCheck.GetItemChecked(i) = False Then
                myVarCheck.SetItemChecked(i, True)
            Else
                myVarCheck.SetItemChecked(i, False) ' uncheck the item
            End If

        Next

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        Dim totalcount As Integer = 0

        totalcount = myVarCheck.Items.Count - 1

        For i = 0 To totalcount

            If myVarCheck.GetItemChecked(i) = False Then
                ' Cleared by list position i, so unchosen variants become empty strings.
                Module_Aircraft_Import_Parsing.variantName(i) = ""
            End If

        Next

        ' Setting DialogResult closes a modal dialog.
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub frmChooseVariants_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        myVarCheck.Items.Clear()
        Dim ix = 0

        For ix = 0 To myVars.Length - 1
            If Not IsNothing(myVars(ix)) Then
                myVarCheck.Items.Add(myVars(ix), True)
            End If
        Next


    End Sub

    Public Sub New(ByVal myArray As Array)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        myVars = myArray

    End Sub
End Class
