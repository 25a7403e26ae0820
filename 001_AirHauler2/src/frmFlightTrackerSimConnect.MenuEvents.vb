' Drives an in-sim text menu through SimConnect: show_AH_Menu and show_TR_Menu send menu text to
' the simulator, and simconnect_OnRecvEvent receives the user's selection and decides which page
' to draw next. Navigation state lives in shared form fields: CurrentMenu, CurrentMenuPage and
' CurrentMenuSubPage for the page on screen, PrevMenu, PrevMenuPage and PrevMenuSubPage for
' returning from detail pages, and currentID for the entry a detail page works on. Each selection
' arrives as an item index that is looked up in MenuItemBackRegister, MenuItemForwardRegister and
' menuItemIDRegister, so those arrays must describe the menu currently displayed; show_AH_Menu
' clears them before drawing. The same handler also mirrors pause and sim-start events into s1,
' and a button click initialises the menu data and opens the top page.
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win.Gauges.Digital
Imports Microsoft.FlightSimulator
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Text

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Simconnect processing"


    ''' <summary>
    ''' Handles each SimConnect event delivered to the form and, for menu selections, works as a
    ''' state machine: the stored page number picks a Case, the selected item index in data.dwData
    ''' picks an action, and the action sets the new CurrentMenu, CurrentMenuPage and
    ''' CurrentMenuSubPage before drawing that page, so the next selection is dispatched under it.
    ''' Any exception raised anywhere in the handler is caught and discarded, leaving whatever state
    ''' was set before the failure.
    ''' </summary>
    Private Sub simconnect_OnRecvEvent(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_EVENT)
        Try

            ' Events are told apart by the EVENT_ID member name that ToString produces, so an ID
            ' with no matching member name falls through every branch. Main-menu selections are
            ' handled here only while TypeRatingFlag is False; the type-rating branch below takes
            ' the same event otherwise.
            If CType(data.uEventID, EVENT_ID).ToString = "EVENT_MENU_1" And TypeRatingFlag = False Then
                ' A dwData of 65536 (2 ^ 16) ends handling before the pause and before any state
                ' change, so it never reaches the page dispatch.
                If data.dwData = 2 ^ 16 Then Exit Sub 'missing value??

                'Falcon UI workaround
                Threading.Thread.Sleep(200)


                ' Only CurrentMenu 0 has page handling; the Case 2 branch below is empty, so
                ' selections made while CurrentMenu is 2 change nothing.
                Select Case CurrentMenu
                    Case 0 'AH Menu
                        Select Case CurrentMenuPage
                            ' Top page: items 0 to 5 open pages 2 to 7, one page per item in
                            ' order, and item 5 also resets the sub page because page 7 is paged.
                            ' Example: item 3 sets CurrentMenuPage to 5 and draws show_AH_Menu(0,
                            ' 5).
                            Case 1
                                Select Case data.dwData
                                    Case 0
                                        CurrentMenu = 0
                                        CurrentMenuPage = 2
                                        show_AH_Menu(0, 2)
                                    Case 1
                                        CurrentMenu = 0
                                        CurrentMenuPage = 3
                                        show_AH_Menu(0, 3)
                                    Case 2
                                        CurrentMenu = 0
                                        CurrentMenuPage = 4
                                        show_AH_Menu(0, 4)
                                    Case 3
                                        CurrentMenu = 0
                                        CurrentMenuPage = 5
                                        show_AH_Menu(0, 5)
                                    Case 4
                                        CurrentMenu = 0
                                        CurrentMenuPage = 6
                                        show_AH_Menu(0, 6)
                                    Case 5
                                        CurrentMenu = 0
                                        CurrentMenuPage = 7
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu(0, 7)
                                    ' Item 6 sets the state back to page 1 without sending a new
                                    ' menu to the simulator.
                                    Case 6
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                End Select
                            ' Page 2 offers different item lists depending on isPax, so the same
                            ' index means different things: item 0 opens page 9 without pax and
                            ' page 200 with pax, while item 1 opens page 9 only with pax.
                            Case 2
                                If isPax = False Then
                                    ' The Back check runs before the item Select; Exit Select
                                    ' leaves the enclosing page Select, so the item Select below
                                    ' is skipped once Back has been handled.
                                    If MenuItemBackRegister(data.dwData) = True Then
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                        Exit Select
                                    End If
                                    ' Without pax, items 1 to 3 all return to page 1.
                                    Select Case data.dwData
                                        Case 0
                                            CurrentMenu = 0
                                            CurrentMenuPage = 9
                                            CurrentMenuSubPage = 0
                                            show_AH_Menu_page_9(0)
                                            Exit Select
                                        Case 1
                                            CurrentMenu = 0
                                            CurrentMenuPage = 1
                                            show_AH_Menu(0, 1)
                                        Case 2
                                            CurrentMenu = 0
                                            CurrentMenuPage = 1
                                            show_AH_Menu(0, 1)
                                        Case 3
                                            CurrentMenu = 0
                                            CurrentMenuPage = 1
                                            show_AH_Menu(0, 1)
                                    End Select
                                Else
                                    If MenuItemBackRegister(data.dwData) = True Then
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                        Exit Select
                                    End If
                                    ' With pax, items 2 to 4 all return to page 1.
                                    Select Case data.dwData
                                        Case 0
                                            CurrentMenu = 0
                                            CurrentMenuPage = 200
                                            CurrentMenuSubPage = 0
                                            show_AH_Menu_page_200(0)
                                            Exit Select
                                        Case 1
                                            CurrentMenu = 0
                                            CurrentMenuPage = 9
                                            CurrentMenuSubPage = 0
                                            show_AH_Menu_page_9(0)
                                            Exit Select
                                        Case 2
                                            CurrentMenu = 0
                                            CurrentMenuPage = 1
                                            show_AH_Menu(0, 1)
                                        Case 3
                                            CurrentMenu = 0
                                            CurrentMenuPage = 1
                                            show_AH_Menu(0, 1)
                                        Case 4
                                            CurrentMenu = 0
                                            CurrentMenuPage = 1
                                            show_AH_Menu(0, 1)

                                    End Select
                                End If
                            ' Paged list pattern also used by pages 4, 7, 9, 21, 22, 200, 300 and
                            ' 301: Back on a sub page above 0 steps back one sub page, Back on sub
                            ' page 0 leaves to the parent page, Forward steps ahead with no upper
                            ' limit checked here, and any other item is handled per page.
                            Case 3 'Show menu items
                                If MenuItemBackRegister(data.dwData) = True Then
                                    If CurrentMenuSubPage > 0 Then
                                        CurrentMenuSubPage -= 1
                                        If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                        show_AH_Menu_page_3(CurrentMenuSubPage)
                                    Else
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                    End If
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then
                                    CurrentMenuSubPage += 1
                                    show_AH_Menu_page_3(CurrentMenuSubPage)
                                Else
                                    ' Before a detail page opens, the current position is saved in
                                    ' the Prev fields so that page can return here, and the chosen
                                    ' entry's ID is kept in currentID because menuItemIDRegister
                                    ' is reset whenever show_AH_Menu next draws.
                                    PrevMenu = CurrentMenu
                                    PrevMenuPage = CurrentMenuPage
                                    PrevMenuSubPage = CurrentMenuSubPage
                                    CurrentMenu = 0
                                    CurrentMenuPage = 30
                                    CurrentMenuSubPage = 0
                                    ' Example: selecting the third shown entry sends dwData 2, so
                                    ' currentID becomes menuItemIDRegister(2), and the same ID is
                                    ' passed to the page-30 builder.
                                    currentID = menuItemIDRegister(data.dwData)
                                    Show_AH_Menu_Page_30(menuItemIDRegister(data.dwData))
                                End If
                            ' Same pattern as page 3, but a chosen entry opens the page-100
                            ' details view instead of page 30.
                            Case 4 'Pax Manifests
                                If MenuItemBackRegister(data.dwData) = True Then
                                    If CurrentMenuSubPage > 0 Then
                                        CurrentMenuSubPage -= 1
                                        If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                        show_AH_Menu_page_4(CurrentMenuSubPage)
                                    Else
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                    End If
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then
                                    CurrentMenuSubPage += 1
                                    show_AH_Menu_page_4(CurrentMenuSubPage)
                                Else
                                    PrevMenu = CurrentMenu
                                    PrevMenuPage = CurrentMenuPage
                                    PrevMenuSubPage = CurrentMenuSubPage
                                    CurrentMenu = 0
                                    CurrentMenuPage = 100
                                    CurrentMenuSubPage = 0
                                    currentID = menuItemIDRegister(data.dwData)
                                    Show_AH_Menu_Page_100(menuItemIDRegister(data.dwData))
                                End If
                            ' Page 5: paging redraws through show_AH_Menu_page_9 while
                            ' CurrentMenuPage stays 5, and Back from sub page 0 goes to page 2.
                            ' When neither register flags the index, items 0 and 1 open pages 300
                            ' and 301 at sub page 0 and item 2 returns to page 1.
                            Case 5 'Ops Menu
                                If MenuItemBackRegister(data.dwData) = True Then
                                    If CurrentMenuSubPage > 0 Then
                                        CurrentMenuSubPage -= 1
                                        If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                        show_AH_Menu_page_9(CurrentMenuSubPage)
                                    Else
                                        CurrentMenu = 0
                                        CurrentMenuPage = 2
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu(0, 2)
                                    End If
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then
                                    CurrentMenuSubPage += 1
                                    show_AH_Menu_page_9(CurrentMenuSubPage)
                                Else
                                    Select Case data.dwData
                                        Case 0
                                            Console.WriteLine(">>>>> Ops Menu 0")
                                            CurrentMenu = 0
                                            CurrentMenuPage = 300
                                            CurrentMenuSubPage = 0
                                            show_AH_Menu_page_300(CurrentMenuSubPage)
                                        Case 1
                                            Console.WriteLine(">>>>> Ops Menu 1")
                                            CurrentMenu = 0
                                            CurrentMenuPage = 301
                                            CurrentMenuSubPage = 0
                                            show_AH_Menu_page_301(CurrentMenuSubPage)
                                        Case 2
                                            Console.WriteLine(">>>>> Ops Menu 2")
                                            CurrentMenu = 0
                                            CurrentMenuPage = 1
                                            show_AH_Menu(0, 1)
                                    End Select
                                End If
                            ' Any selection on page 6 returns to page 1.
                            Case 6
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                                show_AH_Menu(0, 1)
                            ' Page 7 entries also open page 100, whose Back returns here through
                            ' the Prev fields. Example: from sub page 2, choosing item 1 saves (0,
                            ' 7, 2); Back on page 100 restores those values and calls
                            ' show_AH_Menu(0, 7).
                            Case 7
                                If MenuItemBackRegister(data.dwData) = True Then
                                    If CurrentMenuSubPage > 0 Then
                                        CurrentMenuSubPage -= 1
                                        If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                        show_AH_Menu_page_7(CurrentMenuSubPage)
                                    Else
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                    End If
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then
                                    CurrentMenuSubPage += 1
                                    show_AH_Menu_page_7(CurrentMenuSubPage)
                                Else
                                    PrevMenu = CurrentMenu
                                    PrevMenuPage = CurrentMenuPage
                                    PrevMenuSubPage = CurrentMenuSubPage
                                    CurrentMenu = 0
                                    CurrentMenuPage = 100 'Show the job details
                                    CurrentMenuSubPage = 0
                                    currentID = menuItemIDRegister(data.dwData)
                                    Show_AH_Menu_Page_100(menuItemIDRegister(data.dwData))
                                End If
                            ' Items 0 and 1 on page 8 have no action; only item 2 leaves to page
                            ' 1.
                            Case 8
                                'display menu

                                Select Case data.dwData
                                    Case 0
                                    Case 1
                                    Case 2
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                End Select

                            ' Page 9 returns to page 2, not page 1, both from Back on sub page 0
                            ' and from selecting any entry.
                            Case 9
                                If MenuItemBackRegister(data.dwData) = True Then
                                    If CurrentMenuSubPage > 0 Then
                                        CurrentMenuSubPage -= 1
                                        If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                        show_AH_Menu_page_9(CurrentMenuSubPage)
                                    Else
                                        CurrentMenu = 0
                                        CurrentMenuPage = 2
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu(0, 2)
                                    End If
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then
                                    CurrentMenuSubPage += 1
                                    show_AH_Menu_page_9(CurrentMenuSubPage)
                                Else
                                    CurrentMenu = 0
                                    CurrentMenuPage = 2
                                    CurrentMenuSubPage = 0
                                    show_AH_Menu(0, 2)
                                End If
                            ' Startup page: Back is checked before the engine test, so it returns
                            ' to page 1 even with engines running.
                            Case 20 'Startup Menu
                                If MenuItemBackRegister(data.dwData) = True Then
                                    CurrentMenu = 0
                                    CurrentMenuPage = 1
                                    CurrentMenuSubPage = 0
                                    show_AH_Menu(0, 1)
                                    Exit Sub
                                End If
                                Dim eng_running As Boolean
                                ' The engines count as running when any of the four on-flags is
                                ' non-zero; all four comparisons are evaluated because Or does not
                                ' short-circuit.
                                eng_running = s1.Engine1On <> 0 Or s1.Engine2On <> 0 Or s1.Engine3On <> 0 Or s1.Engine4On <> 0
                                If eng_running = True Then 'Cannot turn off. Engine already on.
                                    ' CurrentMenuPage stays 20 while the page-102 notice is drawn,
                                    ' so the next selection is handled by this case again: Back
                                    ' returns to page 1 and any other item repeats the engine
                                    ' check.
                                    CurrentMenu = 0
                                    CurrentMenuPage = 20
                                    CurrentMenuSubPage = 0
                                    Show_AH_Menu_Page_102()
                                    Exit Sub
                                End If
                                ' With all engines off, item 0 opens the page-21 list and item 1
                                ' opens page 22 through show_AH_Menu, which draws page 22 at
                                ' CurrentMenuSubPage, just reset to 0; item 2 does nothing.
                                Select Case data.dwData
                                    Case 0
                                        CurrentMenu = 0
                                        CurrentMenuPage = 21
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu_page_21(CurrentMenuSubPage) 'Shutdown Checklist
                                    Case 1
                                        CurrentMenu = 0
                                        CurrentMenuPage = 22
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu(0, 22) 'Start Sim tasks
                                    Case 2 'Nothing
                                End Select
                            ' Page 21 entries open page 120 after saving the Prev position, so
                            ' Back on page 120 returns to the same sub page of this list.
                            Case 21
                                If MenuItemBackRegister(data.dwData) = True Then
                                    If CurrentMenuSubPage > 0 Then
                                        CurrentMenuSubPage -= 1
                                        If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                        show_AH_Menu_page_21(CurrentMenuSubPage)
                                    Else
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                    End If
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then 'List all checklists
                                    CurrentMenuSubPage += 1
                                    show_AH_Menu_page_21(CurrentMenuSubPage)
                                Else
                                    PrevMenu = CurrentMenu
                                    PrevMenuPage = CurrentMenuPage
                                    PrevMenuSubPage = CurrentMenuSubPage
                                    CurrentMenu = 0
                                    CurrentMenuPage = 120
                                    CurrentMenuSubPage = 0
                                    currentID = menuItemIDRegister(data.dwData)
                                    show_AH_Menu_Page_120(menuItemIDRegister(data.dwData))
                                End If
                            ' Page 22 entries open page 130 after saving the Prev position; for
                            ' pages 21 and 22 show_AH_Menu draws CurrentMenuSubPage, so the
                            ' restored sub page reappears.
                            Case 22
                                If MenuItemBackRegister(data.dwData) = True Then
                                    If CurrentMenuSubPage > 0 Then
                                        CurrentMenuSubPage -= 1
                                        If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                        show_AH_Menu_page_22(CurrentMenuSubPage)
                                    Else
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                    End If
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then 'List all checklists
                                    CurrentMenuSubPage += 1
                                    show_AH_Menu_page_22(CurrentMenuSubPage)
                                Else
                                    PrevMenu = CurrentMenu
                                    PrevMenuPage = CurrentMenuPage
                                    PrevMenuSubPage = CurrentMenuSubPage
                                    CurrentMenu = 0
                                    CurrentMenuPage = 130
                                    CurrentMenuSubPage = 0
                                    currentID = menuItemIDRegister(data.dwData)
                                    show_AH_Menu_Page_130(menuItemIDRegister(data.dwData))
                                End If

                            ' Back restores the saved position and redraws through show_AH_Menu;
                            ' Forward is ignored; among the remaining items only item 0 acts.
                            Case 100 'Job Details
                                If MenuItemBackRegister(data.dwData) = True Then
                                    CurrentMenu = PrevMenu
                                    CurrentMenuPage = PrevMenuPage
                                    CurrentMenuSubPage = PrevMenuSubPage
                                    show_AH_Menu(CurrentMenu, CurrentMenuPage)
                                    Exit Sub
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then
                                    Exit Sub
                                Else
                                    Select Case data.dwData
                                        Case 0 'Accept job
                                            Dim result As Boolean
                                            ' On success the confirmation is drawn. On failure the
                                            ' same job's details are drawn again from the stored
                                            ' ID. CurrentMenuPage moves to 101 on success and stays
                                            ' 100 on failure.
                                            result = menu_accept_job(currentID)
                                            If result = True Then
                                                CurrentMenuPage = 101
                                                Show_AH_Menu_Page_101()
                                            Else
                                                Show_AH_Menu_Page_100(currentID)
                                            End If

                                    End Select
                                End If

                            ' Page 101 is the acceptance confirmation: any selection returns to
                            ' the saved page with CurrentMenuSubPage reset to 0 rather than
                            ' restored.
                            Case 101 'Accept job

                                CurrentMenu = PrevMenu
                                CurrentMenuPage = PrevMenuPage
                                CurrentMenuSubPage = 0
                                show_AH_Menu(CurrentMenu, CurrentMenuPage)
                                Exit Sub

                            ' Any selection draws the startup page while CurrentMenuPage keeps its
                            ' stored value.
                            Case 102 'Engine running. cannot shutdown
                                show_AH_Menu(0, 20) 'Startup Menu

                            Case 120 'Load cargo

                                If MenuItemBackRegister(data.dwData) = True Then
                                    CurrentMenu = PrevMenu
                                    CurrentMenuPage = PrevMenuPage
                                    CurrentMenuSubPage = PrevMenuSubPage
                                    show_AH_Menu(CurrentMenu, CurrentMenuPage)
                                    Exit Sub
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then
                                    Exit Sub
                                Else
                                    Select Case data.dwData
                                        Case 0 'Load cargo

                                            Dim result As Boolean
                                            ' menu_load_cargo gets the ID saved when the entry was
                                            ' chosen on page 21. On success page 121 confirms; on
                                            ' failure page 21 is drawn at CurrentMenuSubPage,
                                            ' which was set to 0 on entering page 120, so the list
                                            ' reopens at its first sub page rather than the saved
                                            ' one.
                                            result = menu_load_cargo(currentID)
                                            If result = True Then
                                                CurrentMenu = 0
                                                CurrentMenuPage = 121
                                                CurrentMenuSubPage = 0
                                                Show_AH_Menu_Page_121()
                                            Else
                                                CurrentMenu = 0
                                                CurrentMenuPage = 21
                                                show_AH_Menu_page_21(CurrentMenuSubPage)
                                            End If

                                    End Select
                                End If

                            ' Any selection on the load confirmation returns to page 1;
                            ' CurrentMenuSubPage is already 0 from entering page 121.
                            Case 121
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                                show_AH_Menu(0, 1)
                                Exit Sub

                            Case 130 'Unload Cargo
                                If MenuItemBackRegister(data.dwData) = True Then
                                    CurrentMenu = PrevMenu
                                    CurrentMenuPage = PrevMenuPage
                                    CurrentMenuSubPage = PrevMenuSubPage
                                    show_AH_Menu(CurrentMenu, CurrentMenuPage)
                                    Exit Sub
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then
                                    Exit Sub
                                Else
                                    Select Case data.dwData
                                        Case 0 'Unload cargo

                                            Dim result As Boolean
                                            ' Same flow as page 120, using menu_unload_cargo and
                                            ' falling back to page 22 at sub page 0 when it
                                            ' returns False.
                                            result = menu_unload_cargo(currentID)
                                            If result = True Then
                                                CurrentMenu = 0
                                                CurrentMenuPage = 131
                                                CurrentMenuSubPage = 0
                                                Show_AH_Menu_Page_131()
                                            Else
                                                CurrentMenu = 0
                                                CurrentMenuPage = 22
                                                show_AH_Menu_page_22(CurrentMenuSubPage)
                                            End If

                                    End Select
                                End If
                            ' Any selection on the unload confirmation returns to page 1.
                            Case 131
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                                show_AH_Menu(0, 1)
                                Exit Sub

                            ' Page 200 is the pax list opened from page 2; Back from sub page 0
                            ' and selecting any entry both return to page 2.
                            Case 200
                                If MenuItemBackRegister(data.dwData) = True Then
                                    If CurrentMenuSubPage > 0 Then
                                        CurrentMenuSubPage -= 1
                                        If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                        show_AH_Menu_page_200(CurrentMenuSubPage)
                                    Else
                                        CurrentMenu = 0
                                        CurrentMenuPage = 2
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu(0, 2)
                                    End If
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then
                                    CurrentMenuSubPage += 1
                                    show_AH_Menu_page_200(CurrentMenuSubPage)
                                Else
                                    CurrentMenu = 0
                                    CurrentMenuPage = 2
                                    CurrentMenuSubPage = 0
                                    show_AH_Menu(0, 2)
                                End If
                            ' Page 30 shows one entry chosen on page 3; any selection returns to
                            ' the saved page at sub page 0, and show_AH_Menu draws page 3 from sub
                            ' page 0 in any case.
                            Case 30
                                CurrentMenu = PrevMenu
                                CurrentMenuPage = PrevMenuPage
                                CurrentMenuSubPage = 0
                                show_AH_Menu(CurrentMenu, CurrentMenuPage)
                            ' Pages 300 and 301 are opened from page 5: Back from sub page 0 goes
                            ' to page 5 through the MenuItems table, while selecting an entry goes
                            ' to page 2.
                            Case 300
                                If MenuItemBackRegister(data.dwData) = True Then
                                    If CurrentMenuSubPage > 0 Then
                                        CurrentMenuSubPage -= 1
                                        If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                        show_AH_Menu_page_300(CurrentMenuSubPage)
                                    Else
                                        CurrentMenu = 0
                                        CurrentMenuPage = 5
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu(0, 5)
                                    End If
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then 'List all checklists
                                    CurrentMenuSubPage += 1
                                    show_AH_Menu_page_300(CurrentMenuSubPage)
                                Else
                                    CurrentMenu = 0
                                    CurrentMenuPage = 2
                                    CurrentMenuSubPage = 0
                                    show_AH_Menu(0, 2)
                                End If
                            Case 301
                                If MenuItemBackRegister(data.dwData) = True Then
                                    If CurrentMenuSubPage > 0 Then
                                        CurrentMenuSubPage -= 1
                                        If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                        show_AH_Menu_page_301(CurrentMenuSubPage)
                                    Else
                                        CurrentMenu = 0
                                        CurrentMenuPage = 5
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu(0, 5)
                                    End If
                                ElseIf MenuItemForwardRegister(data.dwData) = True Then 'List all checklists
                                    CurrentMenuSubPage += 1
                                    show_AH_Menu_page_301(CurrentMenuSubPage)
                                Else
                                    CurrentMenu = 0
                                    CurrentMenuPage = 2
                                    CurrentMenuSubPage = 0
                                    show_AH_Menu(0, 2)
                                End If
                        End Select
                    Case 2
                        'Type Menu


                End Select
            ElseIf CType(data.uEventID, EVENT_ID).ToString = "EVENT_MENU_1" And TypeRatingFlag = True Then
                ' With TypeRatingFlag True, a menu selection is filtered and delayed as in the
                ' main branch but then causes no action or state change here.
                If data.dwData = 2 ^ 16 Then Exit Sub 'missing value??

                'Falcon UI workaround
                Threading.Thread.Sleep(200)

            ElseIf CType(data.uEventID, EVENT_ID).ToString = "EVENT_INPUT" Then
                ' Any EVENT_INPUT resets navigation to the top page at sub page 0 and redraws it,
                ' whatever page was showing.
                CurrentMenu = 0
                CurrentMenuPage = 1
                CurrentMenuSubPage = 0
                show_AH_Menu(0, 1)
            ElseIf CType(data.uEventID, EVENT_ID).ToString = "EVENT_SIM_PAUSED" Then
                ' Pause state is mirrored into s1.Paused as 1 or 0: dwData 1 gives 1, and any
                ' other value gives 0.
                If data.dwData = 1 Then
                    s1.Paused = 1
                    Console.WriteLine("Paused")
                Else
                    s1.Paused = 0
                    Console.WriteLine("Running")
                End If
            ElseIf CType(data.uEventID, EVENT_ID).ToString = "EVENT_SimStart" Then
                ' s1.SimStart gets 1 only for dwData 1 and 0 for any other value.
                If data.dwData = 1 Then
                    s1.SimStart = 1
                    Console.WriteLine("SimStarted")
                Else
                    s1.SimStart = 0
                    Console.WriteLine("SimStopped")
                End If
            End If
        Catch
        End Try

    End Sub

#End Region

#Region "Menus"
    ''' <summary>
    ''' Sends a type-rating menu: title and prompt are fixed, and menuString is appended as it is,
    ''' so it must already hold its items separated by null characters, as SimConnect menu text
    ''' expects. duration is passed as the display time and defaults to 15.
    ''' </summary>
    Sub show_TR_Menu(ByVal menuString As String, Optional ByVal duration As Integer = 15)


        Dim str As New StringBuilder("AirHauler Type Rating Menu")
        str.Append(ControlChars.NullChar)
        str.Append("AH Type Rating menu")
        str.Append(ControlChars.NullChar)
        str.Append(menuString)

        ' Only index 1 of the Back register is written here; the other register entries keep
        ' whatever the last draw left in them.
        MenuItemBackRegister(1) = True

        Dim s As String = str.ToString()

        Try
            ' A failing Text call is caught and discarded, so no menu appears and no error is
            ' reported.
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, duration, EVENT_ID.EVENT_MENU_1, s)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Central draw routine: clears the selection registers, then either delegates to a page
    ''' builder for the pages listed below or builds the menu text from the MenuItems table. menu
    ''' and page are declared Object, so the comparisons with numbers are resolved at run time.
    ''' </summary>
    Public Sub show_AH_Menu(ByVal menu As Object, ByVal page As Object)
        Dim str As StringBuilder
        Dim s As String
        Dim ix As Integer = 0

        'Clear menu item register
        For ix = 0 To 8
            MenuItemBackRegister(ix) = False
            MenuItemForwardRegister(ix) = False
        Next

        ' ReDim without Preserve leaves a single-element array, dropping every ID from the
        ' previous page.
        ReDim menuItemIDRegister(0)

        ' Pages 3, 4, 6, 7 and 20 have their own builders and always start at sub page 0, while 21
        ' and 22 use CurrentMenuSubPage, so a restored sub page is shown again. Every other page,
        ' such as 5 or 8, falls to the table below.
        If menu = 0 And page = 1 Then
            show_AH_Menu_Page_1()
        ElseIf menu = 0 And page = 2 Then
            show_AH_Menu_Page_2()
        ElseIf menu = 0 And page = 3 Then
            show_AH_Menu_page_3(0)
        ElseIf menu = 0 And page = 4 Then
            show_AH_Menu_page_4(0)
        ElseIf menu = 0 And page = 6 Then
            show_AH_Menu_page_6(0)
        ElseIf menu = 0 And page = 7 Then
            show_AH_Menu_page_7(0)
        ElseIf menu = 0 And page = 20 Then
            show_AH_Menu_Page_20(0)
        ElseIf menu = 0 And page = 21 Then
            show_AH_Menu_page_21(CurrentMenuSubPage)
        ElseIf menu = 0 And page = 22 Then
            show_AH_Menu_page_22(CurrentMenuSubPage)
        Else

            ' Table menu text: the title, a null separator, slot 0 of MenuItems for this menu and
            ' page as the prompt, then each non-empty slot from 1 to 8 as an item. Empty slots are
            ' skipped, so later items move up: with slots 1 and 3 filled and slot 2 empty, slot 3
            ' is shown second and selecting it reports index 1.
            str = New StringBuilder("AirHauler Menu")
            str.Append(ControlChars.NullChar)
            str.Append(MenuItems(menu, page, 0))
            For ix = 1 To 8
                If MenuItems(menu, page, ix) = "" Then
                Else
                    str.Append(ControlChars.NullChar)
                    str.Append(MenuItems(menu, page, ix))
                End If
            Next
            s = str.ToString()

            Try
                ' The table menu is sent with 0.0 as its display time, unlike the default of 15 in
                ' show_TR_Menu; any exception from the call is discarded.
                fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0.0, EVENT_ID.EVENT_MENU_1, s)
            Catch

            End Try
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Initialisation runs first, then the state is set to menu 0, page 1, sub page 0 before
    ''' drawing, so the next selection from the simulator is dispatched under the top page.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        AH_Menu_INIT()
        CurrentMenu = 0
        CurrentMenuPage = 1
        CurrentMenuSubPage = 0
        show_AH_Menu(CurrentMenu, CurrentMenuPage)
    End Sub

End Class
