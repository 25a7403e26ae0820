' Drives a dialog that either builds a new factory at one of the player's active bases or modifies
' an existing one, working against the player SQLite database. The constructor's ID picks the
' mode: 0 means create, a positive value means edit that factory. Loading fills the base and
' product lists and, when editing, records the factory's current products in currC1 to currC3.
' Each product combo change calls populate_values, which prices only the slots that differ from
' those originals and stores the total and an estimated build time in myTotal and myDuration. The
' OK button validates the entries and then saves and charges from those stored figures.
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite

Public Class frmNewFactory
    ''' <summary>
    ''' Active bases that do not yet hold a factory; it stays empty in edit mode, where the base
    ''' cannot be changed.
    ''' </summary>
    Dim baseList As New List(Of String)
    ''' <summary>
    ''' Descriptions of cargo types of tier 2 or higher, grown one slot per row read.
    ''' </summary>
    Dim commodlist(0) As String
    ''' <summary>
    ''' Total cost and build days from the latest populate_values run; they keep these zero values
    ''' if no product combo has fired a change.
    ''' </summary>
    Dim myTotal As Double = 0
    Dim myDuration As Integer = 0
    Dim myID As Integer = 0
    ''' <summary>
    ''' Product IDs the factory had when the dialog opened, or 0 for a new factory, used to decide
    ''' which slots count as changed.
    ''' </summary>
    Dim currC1 As Integer = 0
    Dim currC2 As Integer = 0
    Dim currC3 As Integer = 0
    ''' <summary>
    ''' ID 0 opens the dialog for a new factory; a positive ID names an existing factory to modify.
    ''' </summary>
    Sub New(ID As Integer)
        InitializeComponent()
        myID = ID
    End Sub
    Private Sub frmNewFactory_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Edit mode relabels the dialog and hides the duration until a product change makes it
        ' relevant.
        If myID > 0 Then
            Me.Text = "Modify Factory"
            Me.SimpleButton1.Text = "Ok - Modify"
            Me.LabelControl8.Visible = False
            Me.lblDuration.Visible = False
        End If
        populate_base_list()
        ' Cost labels start at zero because no product has been chosen yet.
        Me.lblTool1.Text = FormatCurrency(0, 2)
        Me.lblTool2.Text = FormatCurrency(0, 2)
        Me.lblTool3.Text = FormatCurrency(0, 2)
        Me.lblTotalCost.Text = FormatCurrency(0, 2)
    End Sub
    Sub populate_base_list()
        Dim count As Integer = 0
        Dim conSQLite As New SQLiteConnection(myPlayerConnectionString)
        conSQLite.Open()
        Dim sqlSQLiteCommand As New SQLiteCommand("SELECT BaseICAO From Base WHERE BaseInactive = 0 ORDER BY BaseICAO", conSQLite)
        Dim sqlSQLiteReader As SQLiteDataReader = sqlSQLiteCommand.ExecuteReader
        ' New mode offers every active base minus those already holding a factory; edit mode
        ' instead loads the existing factory.
        If myID = 0 Then
            'Get complete list of Base ICAO's in database
            Do While sqlSQLiteReader.Read = True
                baseList.Add(sqlSQLiteReader("BaseICAO"))
                count += 1
            Loop
            sqlSQLiteReader.Close()

            'Remove ICAO's from list that already have factories
            sqlSQLiteCommand.CommandText = "SELECT * FROM Factory"
            ' The same command object is reused for the second query, so the first reader must be
            ' closed first.
            sqlSQLiteReader = sqlSQLiteCommand.ExecuteReader
            If sqlSQLiteReader.HasRows = True Then      'If there are existing factories, remove ICAO from Base list
                Do While sqlSQLiteReader.Read = True
                    ' For each existing factory, the first matching ICAO is removed and the scan
                    ' stops, because the list shrinks and the indexes after it shift.
                    For count = 0 To baseList.Count - 1
                        If baseList(count) = sqlSQLiteReader("FactoryICAO") Then
                            baseList.Remove(sqlSQLiteReader("FactoryICAO"))
                            Exit For
                        End If
                    Next
                Loop
            End If
            sqlSQLiteReader.Close()
            ' With no free base the dialog gives up, setting a Cancel result before any combo is
            ' filled and before the second connection opens.
            If baseList.Count = 0 Then      'No bases available
                conSQLite.Close()
                MessageBox("You have no free bases at which to build a factory!", "No available bases to build a factory!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Exit Sub
            End If
        Else    'If this is to be modifying an existing factory. . .
            sqlSQLiteReader.Close()
            Dim myFactory As New clsFactory(myID)
            Me.cboBase.Text = myFactory.ICAO
            Me.cboBase.Enabled = False
            Me.txtName.Text = myFactory.Name
            If myFactory.Prod1 > 0 Then

            End If
            ' The original product IDs are kept so populate_values can charge only for slots the
            ' player actually changes.
            currC1 = myFactory.Prod1
            If myFactory.Prod2 > 0 Then

            End If
            currC2 = myFactory.Prod2
            If myFactory.Prod3 > 0 Then

            End If
            currC3 = myFactory.Prod3
        End If

        ' A second connection reads cargo types; both connections are closed together at the end
        ' of the method.
        Dim sqlssqlSQLiteConnection As New SQLiteConnection(myPlayerConnectionString)
        sqlssqlSQLiteConnection.Open()
        Dim sqlsCommand As New SQLiteCommand("", sqlssqlSQLiteConnection)

        sqlsCommand.CommandText = "SELECT * FROM CargoType WHERE CargoTypeTier >= 2  ORDER BY CargoTypeDesc ASC"
        Dim sqlsReader As SQLiteDataReader = sqlsCommand.ExecuteReader
        count = 0
        Do While sqlsReader.Read = True
            ReDim Preserve commodlist(count)
            commodlist(count) = sqlsReader("CargoTypeDesc")
            count += 1
        Loop
        sqlsReader.Close()

        For count = 0 To baseList.Count - 1
            cboBase.Properties.Items.Add(baseList(count))
        Next

        For count = 0 To commodlist.Length - 1
            Me.cboItem1.Properties.Items.Add(commodlist(count))
            Me.cboItem2.Properties.Items.Add(commodlist(count))
            Me.cboItem3.Properties.Items.Add(commodlist(count))
        Next

        ' The factory is loaded again so its current products can be shown once the product lists
        ' are filled.
        If myID > 0 Then
            Dim myFactory As New clsFactory(myID)
            If myFactory.Prod1 > 0 Then Me.cboItem1.Text = myFactory.Prod1Desc
            If myFactory.Prod2 > 0 Then Me.cboItem2.Text = myFactory.Prod2Desc
            If myFactory.Prod3 > 0 Then Me.cboItem3.Text = myFactory.Prod3Desc
        End If

        conSQLite.Close()
        sqlssqlSQLiteConnection.Close()
    End Sub

    Private Sub cboItem1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboItem1.SelectedIndexChanged
        populate_values()
    End Sub
    ''' <summary>
    ''' Recomputes each slot's cost, the total and the estimated build days, and shows them in the
    ''' labels.
    ''' </summary>
    Sub populate_values()
        Dim myCost1 As Object
        Dim myCost2 As Object
        Dim myCost3 As Object
        Dim mycommodID1
        Dim mycommodID2
        Dim mycommodID3
        'cboItem1
        If Me.cboItem1.Text = "" Or Me.cboItem1.Text = "None" Or Me.cboItem1.Enabled = False Then
            myCost1 = 0
        Else
            Dim testCommod As New Commod(0, Me.cboItem1.Text)
            mycommodID1 = testCommod.ID
            myCost1 = testCommod.CargoFee * 10000
        End If
        If Me.cboItem2.Text = "" Or Me.cboItem2.Text = "None" Or Me.cboItem2.Enabled = False Then
            myCost2 = 0
        Else
            Dim testCommod As New Commod(0, Me.cboItem2.Text)
            mycommodID2 = testCommod.ID
            myCost2 = testCommod.CargoFee * 10000
        End If
        If Me.cboItem3.Text = "" Or Me.cboItem3.Text = "None" Or Me.cboItem3.Enabled = False Then
            myCost3 = 0
        Else
            Dim testCommod As New Commod(0, Me.cboItem3.Text)
            mycommodID3 = testCommod.ID
            myCost3 = testCommod.CargoFee * 10000
        End If

        ' A slot whose commodity ID matches its original product is charged 0. In new mode the
        ' originals are 0, so every chosen product counts; in edit mode, swapping only slot 2
        ' charges only slot 2. An empty slot leaves its ID unset, which compares equal to an
        ' original of 0.
        Dim changeMade As Boolean = False
        If currC1 <> mycommodID1 Then
            changeMade = True
        Else
            myCost1 = 0
        End If
        If currC2 <> mycommodID2 Then
            changeMade = True
        Else
            myCost2 = 0
        End If
        If currC3 <> mycommodID3 Then
            changeMade = True
        Else
            myCost3 = 0
        End If
        ' The duration is shown only when at least one slot differs from the factory's original
        ' products.
        If changeMade = True Then
            Me.lblDuration.Visible = True
        Else
            Me.lblDuration.Visible = False
        End If

        Me.lblTool1.Text = FormatCurrency(myCost1, 2)
        Me.lblTool2.Text = FormatCurrency(myCost2, 2)
        Me.lblTool3.Text = FormatCurrency(myCost3, 2)
        myTotal = myCost1 + myCost2 + myCost3
        Me.lblTotalCost.Text = FormatCurrency(myTotal, 2)

        'Costs for converstion using real world dollars in game is 10000, therefore a company could estimate 
        'around 70k for 7 days being avg code 7/8 runway, so estimating the time
        Me.myDuration = (myTotal / 70000)
        Dim postfix As String = " Days"
        If myDuration = 0 Then Me.myDuration = 1
        If myDuration = 1 Then postfix = " Day"
        Me.lblDuration.Text = myDuration.ToString & postfix
    End Sub
    Private Sub cboItem2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboItem2.SelectedIndexChanged
        populate_values()
    End Sub
    Private Sub cboItem3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboItem3.SelectedIndexChanged
        populate_values()
    End Sub
    ''' <summary>
    ''' Checks run in order: base and name, at least one product, base ownership, humanitarian
    ''' status at the base, then affordability. Any failure exits early without touching the dialog
    ''' result.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        'FIRST CHECK FOR COMPLETED ENTRIES. . . .
        Dim myICAO As String
        Dim myCost As Double
        Dim mycommodID1, mycommodID2, mycommodID3
        If Me.cboBase.Text = "" Or Me.txtName.Text = "" Then
            XtraMessageBox.Show("Please enter a Base and Name for this Factory", "Base and Name Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' An untouched combo whose EditValue is Nothing compares equal to "" here, so it counts as
        ' an empty slot.
        If Me.cboItem1.EditValue = "" And Me.cboItem2.EditValue = "" And Me.cboItem3.EditValue = "" Then
            MessageBox("Please choose at least one item to manufacture at this factory!", "No items chosen!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        myICAO = Me.cboBase.Text 'Grab ICAO for new factory
        If Not Base_check_base_owned(myICAO, False) Then
            MessageBox("You do not have a base at " & myICAO & "!", "Invalid Factory location!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Prevent construction of a factory in the event of a humanitarian crisis

        If Humanitarian_Any_at_Icao(myICAO) = True Then
            MessageBox("You cannot open a factory at " & myICAO & " as it is experiencing humanitarian issues!", "Can't open factory here!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        ' The charge is whatever populate_values last computed, not a fresh calculation.
        myCost = myTotal
        If Company_Can_Afford(myCost) = False Then
            XtraMessageBox.Show("You cannot afford to construct this factory!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' New factories are checked again for an existing factory at the chosen ICAO before
        ' anything is created.
        If myID = 0 Then 'NEW FACTORY
            'Check if this is a duplicate base in use

            Dim Reply As Boolean = False
            Dim conSQLite As New SQLiteConnection(myPlayerConnectionString)
            conSQLite.Open()
            ' The ICAO is passed as a parameter rather than concatenated into the SQL text.
            Dim sqlSQLiteCommand As New SQLiteCommand("SELECT * FROM Factory WHERE FactoryICAO = @icao", conSQLite)
            sqlSQLiteCommand.Parameters.AddWithValue("@icao", myICAO)
            Dim sqlSQLiteReader As SQLiteDataReader = sqlSQLiteCommand.ExecuteReader
            If sqlSQLiteReader.HasRows = True Then
                Reply = True
            End If
            conSQLite.Close()
            conSQLite = Nothing
            If Reply = True Then
                MessageBox("You already have a factory at this location!", "Factory already at " & myICAO, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' Each slot's product is looked up by its description, and slots 1 to 3 get priorities
            ' 1 to 3 in that order.
            Dim myProduct As New Commod(0, Me.cboItem1.Text)
            Dim myProduct2 As New Commod(0, Me.cboItem2.Text)
            Dim myProduct3 As New Commod(0, Me.cboItem3.Text)
            Dim myFactory As New clsFactory
            myFactory.ICAO = Me.cboBase.Text
            myFactory.Name = Me.txtName.Text
            myFactory.Prod1 = myProduct.ID
            myFactory.Prod1Desc = myProduct.Desc
            myFactory.Prod1Priority = 1
            myFactory.Prod2 = myProduct2.ID
            myFactory.Prod2Desc = myProduct2.Desc
            myFactory.Prod2Priority = 2
            myFactory.Prod3 = myProduct3.ID
            myFactory.Prod3Desc = myProduct3.Desc
            myFactory.Prod3Priority = 3
            myFactory.OpeningCost = myCost
            myFactory.OpeningDate = Now
            ' Completion is placed myDuration days after now, with progress starting from zero.
            myFactory.CompletedAt = Now.AddDays(myDuration)
            myFactory.Completed = False
            myFactory.PercentComplete = 0
            ' Cash is deducted and the finance entry written only after Save and updateRequires
            ' succeed, so a failed save charges nothing.
            Try
                myFactory.Save()
                myFactory.updateRequires()
            Catch ex As Exception
                XtraMessageBox.Show("An error occured opening this factory!", "Whoops!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End Try
            Company_Deduct_Cash(myCost)
            ' The ledger entry records the cost as a negative amount.
            finance_add_entry(myCost * -1, 16, "Started Constructing Factory: " & Me.txtName.Text & " at " & Me.cboBase.Text, Now, 0, False, 1)
            XtraMessageBox.Show("Construction has started on your new Factory!!", "Factory Construction Started!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else    'Modifying existing factory
            ' The new name is saved at once, so a rename alone goes through without any charge.
            Dim myFactory As New clsFactory(myID)
            myFactory.Name = Me.txtName.Text
            myFactory.Save()

            ' A positive cost means at least one slot was changed. Only enabled, non-blank slots
            ' overwrite the stored products, and the extra cost is added to the factory's running
            ' OpeningCost.
            If myCost > 0 Then
                If cboItem1.Enabled = True And Me.cboItem1.Text <> "" Then
                    Dim myProduct As New Commod(0, Me.cboItem1.Text)
                    myFactory.Prod1 = myProduct.ID
                    myFactory.Prod1Desc = myProduct.Desc
                    myFactory.Prod1Priority = 1
                End If
                If cboItem2.Enabled = True And Me.cboItem2.Text <> "" Then
                    Dim myProduct As New Commod(0, Me.cboItem2.Text)
                    myFactory.Prod2 = myProduct.ID
                    myFactory.Prod2Desc = myProduct.Desc
                    myFactory.Prod2Priority = 2
                End If
                If cboItem3.Enabled = True And Me.cboItem3.Text <> "" Then
                    Dim myProduct As New Commod(0, Me.cboItem3.Text)
                    myFactory.Prod3 = myProduct.ID
                    myFactory.Prod3Desc = myProduct.Desc
                    myFactory.Prod3Priority = 3
                End If
                myFactory.OpeningCost += myCost
                Try
                    myFactory.Save()
                    myFactory.updateRequires()
                Catch ex As Exception
                    XtraMessageBox.Show("An error occured modifying this factory!", "Whoops!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End Try
                Dim changeMade As Boolean = False
                If mycommodID1 <> currC1 Then
                    changeMade = True
                End If
                If mycommodID2 <> currC2 Then
                    changeMade = True
                End If
                If mycommodID3 <> currC3 Then
                    changeMade = True
                End If
                ' When a change is detected, the opening date, completion time and progress are
                ' reset, so construction restarts with the newly estimated duration.
                If changeMade = True Then
                    myFactory.OpeningDate = Now
                    myFactory.CompletedAt = Now.AddDays(myDuration)
                    myFactory.Completed = False
                    myFactory.PercentComplete = 0
                    myFactory.Save()
                End If
                Company_Deduct_Cash(myCost)
                finance_add_entry(myCost * -1, 16, "Modified Factory: " & Me.txtName.Text & " at " & Me.cboBase.Text, Now, 0, False, 1)
                XtraMessageBox.Show("Your factory has been modified!", "Factory Modified!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

        ' Only the paths that reach this line return OK to the caller; every validation or save
        ' failure above exits first.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub
End Class
