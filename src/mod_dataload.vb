''' <summary>
''' Loads property tables from the datafiles folder under the startup path into the main form, and
''' looks up single records in them. pro_fill_dat opens a table and walks it field by field, putting
''' the first field of each record into the compound combo box. It captions the label grid for that
''' table, selects the first entry and hands the file name and entry to search_chemdat.
''' search_chemdat reopens the table, reads whole records until the name matches regardless of case,
''' and writes the values into Label37 downward, replacing "?" placeholders. Both subs use file
''' number 1, so each closes it before the other opens it. load_image separately loads, zooms and
''' rotates the picture in pb1.
''' </summary>
Module mod_dataload
    ''' <summary>
    ''' Holds the field just read. It is shared by both lookup subs, so after either one returns it
    ''' still holds the last field read.
    ''' </summary>
    Private hfound As String
    ''' <summary>
    ''' pro_fill_dat uses x as a countdown that reaches 1 exactly when the next field read is a
    ''' record name. y counts names read, but only for the chemdata and organicdata tables. Both are
    ''' reset at the start of every pro_fill_dat call.
    ''' </summary>
    Private y, x As Integer
    ''' <summary>
    ''' datafile is the table key with a leading backslash, such as "\gases.txt". The key is
    ''' appended to the datafiles folder path and used unchanged as the Select key below. The same
    ''' key is passed to search_chemdat, so both subs must list the same keys.
    ''' </summary>
    Public Sub pro_fill_dat(ByVal datafile)
        ' The wait cursor stays up while the whole file is scanned. It is set back to the default
        ' only after the file is closed.
        Cursor.Current = Cursors.WaitCursor
        ' Errors in the next steps, the FileOpen included, jump to herror and end in error_pro. A
        ' missing data file is therefore reported there rather than raised to the caller.
        On Error GoTo herror
        MainForm.DefInstance.grpbox_chemical.Visible = True
        ' Names from a previously loaded table are cleared so the new table's list does not mix
        ' with them.
        MainForm.DefInstance.Combox_dataload.Items.Clear()
        ' Runs before the Case below, which then switches on only the labels its own layout uses.
        chemical_visible_false()
        'Open a Default file in Start up CD
        FileOpen(1, Application.StartupPath & "\datafiles" & datafile, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        ' Turns the handler off. From here an error in reading or in the combo selection is raised
        ' to the caller instead of jumping to herror.
        On Error GoTo 0
        y = 0
        ' x starts at 1 because the first field in every table is a record name.
        x = 1
        ' Each Case differs only in the record length and in the captions it sets. A record is one
        ' name followed by a fixed number of values, and setting x to minus N after a name gives
        ' records of N+1 fields.
        Select Case datafile
            ' Records here are 15 fields long: a name and 14 values, which is what search_chemdat
            ' reads for this key.
            Case "\chemdata.dat"

                'Get name of compounds
                Do Until EOF(1)
                    ' Input reads one delimited field, so the loop advances one field per pass
                    ' regardless of line breaks in the file.
                    Input(1, hfound)
                    ' Trace for this table: after a name, x becomes -14 and then -13. Each of the
                    ' 14 value fields raises it by one, so the 15th field after the name is
                    ' checked with x = 1 and is taken as the next name.
                    If x = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(hfound)
                        x = -14
                        ' y is incremented only in this Case and the organicdata Case.
                        y = y + 1
                    End If
                    x = x + 1
                Loop

                'Checking active data
                With MainForm.DefInstance
                    ' Captions chem_lab_n pair with value labels Label(38 - n), which
                    ' search_chemdat fills. For example, chem_lab_1 sits beside Label37 and
                    ' chem_lab_10 beside Label28.
                    .chem_lab_1.Visible = True
                    .chem_lab_2.Visible = True
                    .chem_lab_3.Visible = True
                    .chem_lab_4.Visible = True
                    .chem_lab_5.Visible = True
                    .chem_lab_6.Visible = True
                    .chem_lab_7.Visible = True
                    .chem_lab_8.Visible = True
                    .chem_lab_9.Visible = True
                    .chem_lab_10.Visible = True
                    .Label28.Visible = True
                    .Label29.Visible = True
                    .Label30.Visible = True
                    .Label31.Visible = True
                    .Label32.Visible = True
                    .Label33.Visible = True
                    .Label34.Visible = True
                    .Label35.Visible = True
                    .Label36.Visible = True
                    .Label37.Visible = True
                    ' These captions follow the order of the values in a chemdata record. The
                    ' first two values land in Label37 and Label36.
                    .grpbox_chemical.Text = "Chemical Compound Properties"
                    .chem_lab_name.Text = "Properties of elements and inorganic compounds"
                    .chem_lab_1.Text = "Compound formula"
                    .chem_lab_2.Text = "Molecular Weight"
                    .chem_lab_3.Text = "Compound Colour"
                    .chem_lab_4.Text = "Compound Crystalline form"
                    .chem_lab_5.Text = "Compound Specific gravity"
                    .chem_lab_6.Text = "Compound melting point (degrees celius)"
                    .chem_lab_7.Text = "Compound boiling point (degrees celius)"
                    .chem_lab_8.Text = "Compound solubility 100 parts cold water"
                    .chem_lab_9.Text = "Compound solubility 100 parts hot water"
                    ' Label28 beside this caption receives five fields joined with commas, not a
                    ' single value.
                    .chem_lab_10.Text = "Compound solubility 100 parts other reagents"
                End With
            ' Records are 11 fields: a name and 10 values (x reset to -10).
            Case "\organicdata.txt"

                'Get name of compounds 
                Do Until EOF(1)
                    Input(1, hfound)
                    ' Same countdown as above. A name is taken every 11th field, so with three
                    ' records the combo gets fields 1, 12 and 23.
                    If x = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(hfound)
                        x = -10
                        y = y + 1
                    End If
                    x = x + 1
                Loop

                'Checking active data
                With MainForm.DefInstance

                    .chem_lab_1.Visible = True
                    .chem_lab_2.Visible = True
                    .chem_lab_3.Visible = True
                    .chem_lab_4.Visible = True
                    .chem_lab_5.Visible = True
                    .chem_lab_6.Visible = True
                    .chem_lab_7.Visible = True
                    .chem_lab_8.Visible = True
                    .chem_lab_9.Visible = True
                    .chem_lab_10.Visible = True
                    .Label28.Visible = True
                    .Label29.Visible = True
                    .Label30.Visible = True
                    .Label31.Visible = True
                    .Label32.Visible = True
                    .Label33.Visible = True
                    .Label34.Visible = True
                    .Label35.Visible = True
                    .Label36.Visible = True
                    .Label37.Visible = True
                    .grpbox_chemical.Text = "Chemical Compound Properties"
                    ' Only the heading text and the first and last few captions differ from the
                    ' chemdata layout. The ten value labels Label37 to Label28 are reused.
                    .chem_lab_name.Text = "Properties of elements and organic compounds"
                    ' The synonym is the first value after the name in an organicdata record, so
                    ' it lands in Label37.
                    .chem_lab_1.Text = "Synonym"
                    .chem_lab_2.Text = "Formula"
                    .chem_lab_3.Text = "Moleculer Weight"
                    .chem_lab_4.Text = "Form and colour"
                    .chem_lab_5.Text = "Compound Specific gravity"
                    .chem_lab_6.Text = "Compound melting point (degrees celius)"
                    .chem_lab_7.Text = "Compound boiling point (degrees celius)"
                    .chem_lab_8.Text = "Compound solubility 100 parts cold water"
                    .chem_lab_9.Text = "Compound solubility 100 parts Alcohol"
                    .chem_lab_10.Text = "Compound solubility 100 parts Ether"

                End With
            ' Records are 7 fields: a name and 6 values. This Case does not change y.
            Case "\gases.txt"

                'Get name of compounds
                Do Until EOF(1)
                    Input(1, hfound)
                    If x = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(hfound)
                        x = -6
                    End If
                    x = x + 1
                Loop

                'Checking active data
                With MainForm.DefInstance
                    ' Only six caption and value pairs are switched on here (chem_lab_1 to 6 with
                    ' Label37 to Label32), matching the six values per record.
                    .grpbox_chemical.Text = "Chemical Compound Properties"
                    .chem_lab_name.Text = "Gas Properties"
                    .chem_lab_1.Visible = True
                    .chem_lab_2.Visible = True
                    .chem_lab_3.Visible = True
                    .chem_lab_4.Visible = True
                    .chem_lab_5.Visible = True
                    .chem_lab_6.Visible = True
                    .Label37.Visible = True
                    .Label36.Visible = True
                    .Label35.Visible = True
                    .Label34.Visible = True
                    .Label33.Visible = True
                    .Label32.Visible = True
                    .chem_lab_1.Text = "Density, kg/dm^3"
                    .chem_lab_2.Text = "Melting point, oC"
                    .chem_lab_3.Text = "Boiling point, oC"
                    .chem_lab_4.Text = "Therm. Cond., W/mK"
                    .chem_lab_5.Text = "Spec. Heat.,Cp, KJ/KgK"
                    .chem_lab_6.Text = "Spec. Heat.,Cv, KJ/KgK"
                End With
            ' Records are 6 fields: a name and 5 values.
            Case "\solids.txt"

                'Get name of compounds
                Do Until EOF(1)
                    Input(1, hfound)
                    If x = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(hfound)
                        x = -5
                    End If
                    x = x + 1
                Loop

                'Checking active data
                With MainForm.DefInstance
                    ' Five caption and value pairs (chem_lab_1 to 5 with Label37 to Label33) match
                    ' the five values per record.
                    .grpbox_chemical.Text = "Chemical Compound Properties"
                    .chem_lab_name.Text = "Solid Properties"
                    .chem_lab_1.Visible = True
                    .chem_lab_2.Visible = True
                    .chem_lab_3.Visible = True
                    .chem_lab_4.Visible = True
                    .chem_lab_5.Visible = True
                    .Label37.Visible = True
                    .Label36.Visible = True
                    .Label35.Visible = True
                    .Label34.Visible = True
                    .Label33.Visible = True
                    .chem_lab_1.Text = "Density, kg/dm^3"
                    .chem_lab_2.Text = "Melting point, oC"
                    .chem_lab_3.Text = "Boiling point, oC"
                    .chem_lab_4.Text = "Therm. Cond., W/mK"
                    .chem_lab_5.Text = "Spec. Heat., KJ/KgK"
                End With
            ' Same 6-field record and same five-row layout as the solids table.
            Case "\liquids.txt"

                'Get name of compounds
                Do Until EOF(1)
                    Input(1, hfound)
                    If x = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(hfound)
                        x = -5
                    End If
                    x = x + 1
                Loop

                'Checking active data
                With MainForm.DefInstance
                    .grpbox_chemical.Text = "Chemical Compound Properties"
                    .chem_lab_name.Text = "Liquid Properties"
                    .chem_lab_1.Visible = True
                    .chem_lab_2.Visible = True
                    .chem_lab_3.Visible = True
                    .chem_lab_4.Visible = True
                    .chem_lab_5.Visible = True
                    .Label37.Visible = True
                    .Label36.Visible = True
                    .Label35.Visible = True
                    .Label34.Visible = True
                    .Label33.Visible = True
                    .chem_lab_1.Text = "Density, kg/dm^3"
                    .chem_lab_2.Text = "Melting point, oC"
                    .chem_lab_3.Text = "Boiling point, oC"
                    .chem_lab_4.Text = "Therm. Cond., W/mK"
                    .chem_lab_5.Text = "Spec. Heat., KJ/KgK"
                End With
            ' Records are 7 fields: a name and 6 values, the same shape as the gases table.
            Case "\therm1.dat"

                'Get name of compounds
                Do Until EOF(1)
                    Input(1, hfound)
                    If x = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(hfound)
                        x = -6
                    End If
                    x = x + 1
                Loop

                'Checking active data
                With MainForm.DefInstance
                    ' Six rows are shown here, which matches the six values that search_chemdat
                    ' writes for this key.
                    .grpbox_chemical.Text = "Chemical Compound Properties"
                    .chem_lab_name.Text = "Thermodynamic Data Compound"
                    .chem_lab_1.Visible = True
                    .chem_lab_2.Visible = True
                    .chem_lab_3.Visible = True
                    .chem_lab_4.Visible = True
                    .chem_lab_5.Visible = True
                    .chem_lab_6.Visible = True
                    .Label37.Visible = True
                    .Label36.Visible = True
                    .Label35.Visible = True
                    .Label34.Visible = True
                    .Label33.Visible = True
                    .Label32.Visible = True
                    .chem_lab_1.Text = "Formula"
                    .chem_lab_2.Text = "State"
                    .chem_lab_3.Text = "Enthalpy, KJmol^-1"
                    .chem_lab_4.Text = "Gibbs free energy, KJmol^-1"
                    .chem_lab_5.Text = "Density, Kg/dm^3"
                    .chem_lab_6.Text = "Heat Capacity, JK^-1mol^-1"
                End With
            ' Records are 6 fields: a name and 5 values. Six rows are still shown because
            ' search_chemdat puts the name itself in the first row.
            Case "\therm.dat"

                'Get name of compounds
                Do Until EOF(1)
                    Input(1, hfound)
                    If x = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(hfound)
                        x = -5
                    End If
                    x = x + 1
                Loop

                'Checking active data
                With MainForm.DefInstance
                    .grpbox_chemical.Text = "Chemical Compound Properties"
                    ' The six rows here pair with Label37 to Label32. For this key, Label37
                    ' receives the matched name rather than a value.
                    .chem_lab_name.Text = "Thermodynamic Data Element"
                    .chem_lab_1.Visible = True
                    .chem_lab_2.Visible = True
                    .chem_lab_3.Visible = True
                    .chem_lab_4.Visible = True
                    .chem_lab_5.Visible = True
                    .chem_lab_6.Visible = True
                    .Label37.Visible = True
                    .Label36.Visible = True
                    .Label35.Visible = True
                    .Label34.Visible = True
                    .Label33.Visible = True
                    .Label32.Visible = True
                    ' For this table the Formula row shows the record name, and each value appears
                    ' one row lower than in the therm1 layout.
                    .chem_lab_1.Text = "Formula"
                    .chem_lab_2.Text = "State"
                    .chem_lab_3.Text = "Enthalpy, KJmol^-1"
                    .chem_lab_4.Text = "Gibbs free energy, KJmol^-1"
                    .chem_lab_5.Text = "Density, Kg/dm^3"
                    .chem_lab_6.Text = "Heat Capacity, JK^-1mol^-1"
                End With
            ' Records are 24 fields (x reset to -23): the name, a second field shown in cname, and
            ' 22 values.
            Case "\hbaldta.dat"
                'Get name of compounds
                Do Until EOF(1)
                    Input(1, hfound)
                    If x = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(hfound)
                        x = -23
                    End If
                    x = x + 1
                Loop


                'Checking active data
                With MainForm.DefInstance
                    ' This layout adds the ptemp and vptemp input boxes, btn_apply and cname.
                    ' search_chemdat reads ptemp and vptemp to compute the temperature-dependent
                    ' rows.
                    .Label10.Visible = True
                    .Label8.Visible = True
                    .ptemp.Visible = True
                    .Label9.Visible = True
                    .vptemp.Visible = True
                    .btn_apply.Visible = True
                    .cname.Visible = True
                    .chem_lab_1.Visible = True
                    .chem_lab_2.Visible = True
                    .chem_lab_3.Visible = True
                    .chem_lab_4.Visible = True
                    .chem_lab_5.Visible = True
                    .chem_lab_6.Visible = True
                    .chem_lab_7.Visible = True
                    .chem_lab_8.Visible = True
                    .chem_lab_9.Visible = True
                    .chem_lab_10.Visible = True
                    .chem_lab_11.Visible = True
                    .chem_lab_12.Visible = True
                    .chem_lab_13.Visible = True
                    .chem_lab_14.Visible = True
                    .chem_lab_15.Visible = True
                    .chem_lab_16.Visible = True
                    ' Label7 and Label23 receive the upper and lower vapour-pressure temperature
                    ' limits, and Label24 receives the pressure. search_chemdat also uses Label7
                    ' and Label23 as range bounds.
                    .Label7.Visible = True
                    .Label23.Visible = True
                    .Label24.Visible = True
                    .Label25.Visible = True
                    .Label26.Visible = True
                    .Label27.Visible = True
                    .Label28.Visible = True
                    .Label29.Visible = True
                    .Label30.Visible = True
                    .Label31.Visible = True
                    .Label32.Visible = True
                    .Label33.Visible = True
                    .Label34.Visible = True
                    .Label35.Visible = True
                    .Label36.Visible = True
                    .Label37.Visible = True
                    .grpbox_chemical.Text = "Chemical Compound Properties"
                    .chem_lab_name.Text = "Physical Properties of Organic compounds"
                    ' Sixteen rows are shown. chem_lab_1 to chem_lab_14 pair with Label37 down to
                    ' Label24, and chem_lab_15 and chem_lab_16 pair with Label23 and Label7.
                    .chem_lab_1.Text = "Molecular Weight"
                    .chem_lab_2.Text = "Normal Freezing Point"
                    .chem_lab_3.Text = "Normal Boiling Point"
                    .chem_lab_4.Text = "Critical Temperature"
                    .chem_lab_5.Text = "Critical Pressure"
                    .chem_lab_6.Text = "Critical Volume"
                    .chem_lab_7.Text = "Liquid Density"
                    .chem_lab_8.Text = "Temp Liquid Density"
                    .chem_lab_9.Text = "Heat of Vaporisation"
                    .chem_lab_10.Text = "Liquid Viscosity"
                    .chem_lab_11.Text = "Standard Enthalpy of Formation"
                    .chem_lab_12.Text = "Standard Gibbs Energy of Formation"
                    .chem_lab_13.Text = "Ideal Heat Capacity"
                    .chem_lab_14.Text = "Vapour Pressure"
                    .chem_lab_15.Text = "min. temp. for VP, deg C"
                    .chem_lab_16.Text = "max. temp. for VP, deg C"
                End With
        End Select
        ' File number 1 must be closed here, because search_chemdat opens the same number again. A
        ' second FileOpen on an open number fails.
        FileClose(1)
        Cursor.Current = Cursors.Default
        ' This selects the first name read. It requires the combo box to hold at least one entry.
        MainForm.DefInstance.Combox_dataload.Text = MainForm.DefInstance.Combox_dataload.Items.Item(0)
        ' The first record's values are filled in immediately, so the grid is never shown with new
        ' captions and old values.
        search_chemdat(datafile, MainForm.DefInstance.Combox_dataload.Text)
herror:
        error_pro()
    End Sub

    ''' <summary>
    ''' data1_file uses the same keys as pro_fill_dat. Every branch opens the table on file number 1
    ''' and scans until it finds a record whose first field equals dataname regardless of case. It
    ''' writes that record to the form, closes the file and exits. An empty dataname skips all
    ''' branches except hbaldta, and then no label changes.
    ''' </summary>
    Public Sub search_chemdat(ByVal data1_file, ByVal dataname)
        ' In VB.NET every name in this list takes the trailing As String. The arithmetic in the
        ' hbaldta branch therefore relies on implicit conversion from these strings to numbers.
        Dim string1, string2, string3, string4, string5, string6, string7, string8, string9, string10, string11, string12, string13, string14, string15, string16, string17, string18, string19, string20, string21, string22, string23 As String
        ' Errors anywhere below, including failed numeric conversions in the hbaldta formulas,
        ' jump to the handler at herror.
        On Error GoTo herror
        With MainForm.DefInstance
            Select Case data1_file
                ' Each chemdata record is read as the name plus string1 to string14, the same
                ' 15-field length pro_fill_dat uses to find names.
                Case "\chemdata.dat"

                    ' With an empty name no file is opened, and the labels keep whatever they
                    ' showed before.
                    If Not dataname = "" Then
                        ' File number 1 is free here only because pro_fill_dat closed it before
                        ' calling.
                        FileOpen(1, Application.StartupPath & "\datafiles" & data1_file, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                        'Search Name in File 
                        Do Until EOF(1)
                            ' The whole record is read on every pass, even when the name does not
                            ' match. This keeps the next pass starting on a name field; reading
                            ' fewer fields would make later names compare against value fields.
                            Input(1, hfound)
                            Input(1, string1)
                            Input(1, string2)
                            Input(1, string3)
                            Input(1, string4)
                            Input(1, string5)
                            Input(1, string6)
                            Input(1, string7)
                            Input(1, string8)
                            Input(1, string9)
                            Input(1, string10)
                            Input(1, string11)
                            Input(1, string12)
                            Input(1, string13)
                            Input(1, string14)
                            ' UCase on both sides makes the match ignore case, so "Water" in the
                            ' combo matches "WATER" in the file.
                            If UCase(hfound) = UCase(dataname) Then

                                .Label37.Text = string1
                                .Label36.Text = string2

                                ' "?" marks a missing value in the file. Values 3 to 9 show "N/A",
                                ' while values 10 to 14 become a single space so the joined
                                ' solubility line keeps its separators.
                                If string3 = "?" Then
                                    string3 = "N/A"
                                End If
                                If string4 = "?" Then
                                    string4 = "N/A"
                                End If
                                If string5 = "?" Then
                                    string5 = "N/A"
                                End If
                                If string6 = "?" Then
                                    string6 = "N/A"
                                End If
                                If string7 = "?" Then
                                    string7 = "N/A"
                                End If
                                If string8 = "?" Then
                                    string8 = "N/A"
                                End If
                                If string9 = "?" Then
                                    string9 = "N/A"
                                End If
                                If string10 = "?" Then
                                    string10 = " "
                                End If
                                If string11 = "?" Then
                                    string11 = " "
                                End If
                                If string12 = "?" Then
                                    string12 = " "
                                End If
                                If string13 = "?" Then
                                    string13 = " "
                                End If
                                If string14 = "?" Then
                                    string14 = " "
                                End If

                                ' string1 and string2 are shown exactly as read, without the "?"
                                ' substitution applied to the later fields.
                                .Label37.Text = string1
                                .Label36.Text = string2
                                .Label35.Text = string3
                                .Label34.Text = string4
                                .Label33.Text = string5
                                .Label32.Text = string6
                                .Label31.Text = string7
                                .Label30.Text = string8
                                .Label29.Text = string9
                                ' The five fields are joined with commas. For example, "3", "5",
                                ' "?", "?", "?" gives "3 , 5 ,   ,   ,   ", so a placeholder
                                ' leaves an empty slot rather than dropping it.
                                .Label28.Text = string10 & " , " & string11 & " ,  " & string12 & " ,  " & string13 & " ,  " & string14
                                ' Closing before Exit Sub frees file number 1 for the next lookup
                                ' or table load.
                                FileClose(1)
                                Exit Sub
                            Else
                                ' When the last record did not match, this closes the file and
                                ' leaves. Without it, the Do Until condition alone would end the
                                ' loop with file 1 still open.
                                If EOF(1) Then
                                    FileClose(1)
                                    Exit Sub
                                End If
                            End If
                        Loop
                    End If
                ' Organicdata records are the name plus 10 values. Unlike chemdata, all ten values
                ' get the "N/A" substitution.
                Case "\organicdata.txt"
                    If Not dataname = "" Then
                        FileOpen(1, Application.StartupPath & "\datafiles" & data1_file, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                        'Search Name in File 
                        Do Until EOF(1)
                            Input(1, hfound)
                            Input(1, string1)
                            Input(1, string2)
                            Input(1, string3)
                            Input(1, string4)
                            Input(1, string5)
                            Input(1, string6)
                            Input(1, string7)
                            Input(1, string8)
                            Input(1, string9)
                            Input(1, string10)
                            ' On a match, string1 to string10 go to Label37 down to Label28 in
                            ' order, after replacing "?" with "N/A".
                            If UCase(hfound) = UCase(dataname) Then

                                If string1 = "?" Then
                                    string1 = "N/A"
                                End If
                                If string2 = "?" Then
                                    string2 = "N/A"
                                End If
                                .Label37.Text = string1
                                .Label36.Text = string2
                                If string3 = "?" Then
                                    string3 = "N/A"
                                End If
                                If string4 = "?" Then
                                    string4 = "N/A"
                                End If
                                If string5 = "?" Then
                                    string5 = "N/A"
                                End If
                                If string6 = "?" Then
                                    string6 = "N/A"
                                End If
                                If string7 = "?" Then
                                    string7 = "N/A"
                                End If
                                If string8 = "?" Then
                                    string8 = "N/A"
                                End If
                                If string9 = "?" Then
                                    string9 = "N/A"
                                End If
                                If string10 = "?" Then
                                    string10 = "N/A"
                                End If
                                .Label35.Text = string3
                                .Label34.Text = string4
                                .Label33.Text = string5
                                .Label32.Text = string6
                                .Label31.Text = string7
                                .Label30.Text = string8
                                .Label29.Text = string9
                                .Label28.Text = string10
                                FileClose(1)
                                Exit Sub
                            Else
                                If EOF(1) Then
                                    FileClose(1)
                                    Exit Sub
                                End If
                            End If
                        Loop
                    End If
                ' Solids records are the name plus 5 values, shown in Label37 to Label33.
                Case "\solids.txt"
                    If Not dataname = "" Then
                        FileOpen(1, Application.StartupPath & "\datafiles" & data1_file, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                        'Search Name in File 
                        Do Until EOF(1)
                            Input(1, hfound)
                            Input(1, string1)
                            Input(1, string2)
                            Input(1, string3)
                            Input(1, string4)
                            Input(1, string5)
                            If UCase(hfound) = UCase(dataname) Then

                                If string1 = "?" Then
                                    string1 = "N/A"
                                End If
                                If string2 = "?" Then
                                    string2 = "N/A"
                                End If
                                .Label37.Text = string1
                                .Label36.Text = string2
                                If string3 = "?" Then
                                    string3 = "N/A"
                                End If
                                If string4 = "?" Then
                                    string4 = "N/A"
                                End If
                                If string5 = "?" Then
                                    string5 = "N/A"
                                End If
                                .Label35.Text = string3
                                .Label34.Text = string4
                                .Label33.Text = string5
                                FileClose(1)
                                Exit Sub
                            Else
                                If EOF(1) Then
                                    FileClose(1)
                                    Exit Sub
                                End If
                            End If
                        Loop
                    End If
                ' The liquids table has the same 6-field record and label mapping as the solids
                ' branch.
                Case "\liquids.txt"
                    If Not dataname = "" Then
                        FileOpen(1, Application.StartupPath & "\datafiles" & data1_file, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                        'Search Name in File 
                        Do Until EOF(1)
                            Input(1, hfound)
                            Input(1, string1)
                            Input(1, string2)
                            Input(1, string3)
                            Input(1, string4)
                            Input(1, string5)
                            If UCase(hfound) = UCase(dataname) Then

                                If string1 = "?" Then
                                    string1 = "N/A"
                                End If
                                If string2 = "?" Then
                                    string2 = "N/A"
                                End If
                                .Label37.Text = string1
                                .Label36.Text = string2
                                If string3 = "?" Then
                                    string3 = "N/A"
                                End If
                                If string4 = "?" Then
                                    string4 = "N/A"
                                End If
                                If string5 = "?" Then
                                    string5 = "N/A"
                                End If
                                .Label35.Text = string3
                                .Label34.Text = string4
                                .Label33.Text = string5
                                FileClose(1)
                                Exit Sub
                            Else
                                If EOF(1) Then
                                    FileClose(1)
                                    Exit Sub
                                End If
                            End If
                        Loop
                    End If
                ' Gases records are the name plus 6 values, shown in Label37 to Label32.
                Case "\gases.txt"
                    If Not dataname = "" Then
                        FileOpen(1, Application.StartupPath & "\datafiles" & data1_file, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                        'Search Name in File 
                        Do Until EOF(1)
                            Input(1, hfound)
                            Input(1, string1)
                            Input(1, string2)
                            Input(1, string3)
                            Input(1, string4)
                            Input(1, string5)
                            Input(1, string6)
                            If UCase(hfound) = UCase(dataname) Then

                                If string1 = "?" Then
                                    string1 = "N/A"
                                End If
                                If string2 = "?" Then
                                    string2 = "N/A"
                                End If
                                .Label37.Text = string1
                                .Label36.Text = string2
                                If string3 = "?" Then
                                    string3 = "N/A"
                                End If
                                If string4 = "?" Then
                                    string4 = "N/A"
                                End If
                                If string5 = "?" Then
                                    string5 = "N/A"
                                End If
                                If string6 = "?" Then
                                    string6 = "N/A"
                                End If
                                .Label35.Text = string3
                                .Label34.Text = string4
                                .Label33.Text = string5
                                .Label32.Text = string6
                                FileClose(1)
                                Exit Sub
                            Else
                                If EOF(1) Then
                                    FileClose(1)
                                    Exit Sub
                                End If
                            End If
                        Loop
                    End If
                ' The therm1 table has the same 7-field record and label mapping as the gases
                ' branch.
                Case "\therm1.dat"
                    If Not dataname = "" Then
                        FileOpen(1, Application.StartupPath & "\datafiles" & data1_file, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                        'Search Name in File 
                        Do Until EOF(1)
                            Input(1, hfound)
                            Input(1, string1)
                            Input(1, string2)
                            Input(1, string3)
                            Input(1, string4)
                            Input(1, string5)
                            Input(1, string6)
                            If UCase(hfound) = UCase(dataname) Then

                                If string1 = "?" Then
                                    string1 = "N/A"
                                End If
                                If string2 = "?" Then
                                    string2 = "N/A"
                                End If
                                .Label37.Text = string1
                                .Label36.Text = string2
                                If string3 = "?" Then
                                    string3 = "N/A"
                                End If
                                If string4 = "?" Then
                                    string4 = "N/A"
                                End If
                                If string5 = "?" Then
                                    string5 = "N/A"
                                End If
                                If string6 = "?" Then
                                    string6 = "N/A"
                                End If
                                .Label35.Text = string3
                                .Label34.Text = string4
                                .Label33.Text = string5
                                .Label32.Text = string6
                                FileClose(1)
                                Exit Sub
                            Else
                                If EOF(1) Then
                                    FileClose(1)
                                    Exit Sub
                                End If
                            End If
                        Loop
                    End If
                ' Therm records are the name plus 5 values. The name itself takes Label37, so
                ' string1 to string5 land one label lower, in Label36 to Label32.
                Case "\therm.dat"
                    If Not dataname = "" Then
                        FileOpen(1, Application.StartupPath & "\datafiles" & data1_file, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                        'Search Name in File 
                        Do Until EOF(1)
                            Input(1, hfound)
                            Input(1, string1)
                            Input(1, string2)
                            Input(1, string3)
                            Input(1, string4)
                            Input(1, string5)
                            If UCase(hfound) = UCase(dataname) Then
                                If string1 = "?" Then
                                    string1 = "N/A"
                                End If
                                If string2 = "?" Then
                                    string2 = "N/A"
                                End If
                                ' Label37 takes the record name rather than a value, which is why
                                ' this branch shows six rows from five values.
                                .Label37.Text = hfound
                                .Label36.Text = string1
                                If string3 = "?" Then
                                    string3 = "N/A"
                                End If
                                If string4 = "?" Then
                                    string4 = "N/A"
                                End If
                                If string5 = "?" Then
                                    string5 = "N/A"
                                End If
                                .Label35.Text = string2
                                .Label34.Text = string3
                                .Label33.Text = string4
                                .Label32.Text = string5
                                FileClose(1)
                                Exit Sub
                            Else
                                If EOF(1) Then
                                    FileClose(1)
                                    Exit Sub
                                End If
                            End If
                        Loop
                    End If
                ' This branch has no empty-name check and reads the file one field at a time
                ' instead of whole records, as the comment below describes.
                Case "\hbaldta.dat"

                    FileOpen(1, Application.StartupPath & "\datafiles" & data1_file, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                    'Search Name in File 
                    Do Until EOF(1)
                        Input(1, hfound)
                        If UCase(hfound) = UCase(dataname) Then
                            ' Fields are read one at a time until one equals the chosen name. The
                            ' field right after it lands in hfound and is shown in cname, and the
                            ' next 22 go into string1 to string22.
                            Input(1, hfound)
                            Input(1, string1)
                            Input(1, string2)
                            Input(1, string3)
                            Input(1, string4)
                            Input(1, string5)
                            Input(1, string6)
                            Input(1, string7)
                            Input(1, string8)
                            Input(1, string9)
                            Input(1, string10)
                            Input(1, string11)
                            Input(1, string12)
                            Input(1, string13)
                            Input(1, string14)
                            Input(1, string15)
                            Input(1, string16)
                            Input(1, string17)
                            Input(1, string18)
                            Input(1, string19)
                            Input(1, string20)
                            Input(1, string21)
                            Input(1, string22)
                            .cname.Text = hfound
                            ' string1 is shown as read. Every later field shows "No Data" instead
                            ' of "?" when missing.
                            .Label37.Text = string1
                            If string2 = "?" Then
                                .Label36.Text = "No Data"
                            Else
                                .Label36.Text = string2
                            End If
                            If string3 = "?" Then
                                .Label35.Text = "No Data"
                            Else
                                .Label35.Text = string3
                            End If
                            If string4 = "?" Then
                                .Label34.Text = "No Data"
                            Else
                                .Label34.Text = string4
                            End If
                            If string5 = "?" Then
                                .Label33.Text = "No Data"
                            Else
                                .Label33.Text = string5
                            End If
                            If string6 = "?" Then
                                .Label32.Text = "No Data"
                            Else
                                .Label32.Text = string6
                            End If
                            If string7 = "?" Then
                                .Label31.Text = "No Data"
                            Else
                                .Label31.Text = string7
                            End If
                            If string8 = "?" Then
                                .Label30.Text = "No Data"
                            Else
                                .Label30.Text = string8
                            End If
                            If string9 = "?" Then
                                .Label29.Text = "No Data"
                            Else
                                .Label29.Text = string9
                            End If
                            ' Label28 is 10 raised to string10 × (1/T − 1/string11), with T taken
                            ' from ptemp. For example, string10 = 600, string11 = 300 and ptemp =
                            ' 200 give 600 × (0.005 − 0.00333) = 1, so the label shows 10. Both
                            ' constants must be present to compute it.
                            If string10 = "?" Or string11 = "?" Then
                                .Label28.Text = "No Data"
                            Else
                                Dim x As String
                                ' x is a String, so the product is stored as text and converted
                                ' back to a number by the ^ operator on the next line.
                                x = string10 * (1 / .ptemp.Text - 1 / string11)
                                .Label28.Text = 10 ^ x
                            End If
                            If string12 = "?" Then
                                .Label27.Text = "No Data"
                            Else
                                .Label27.Text = string12
                            End If
                            If string13 = "?" Then
                                .Label26.Text = "No Data"
                            Else
                                .Label26.Text = string13
                            End If
                            ' Label25 is a cubic in T: string14 + string15·T + string16·T² +
                            ' string17·T³. For example, 1, 0.1, 0 and 0 at ptemp 300 give 1 + 30 =
                            ' 31. All four coefficients must be present.
                            If string14 = "?" Or string15 = "?" Or string16 = "?" Or string17 = "?" Then
                                .Label25.Text = "No Data"
                            Else
                                .Label25.Text = string14 + string15 * .ptemp.Text + string16 * (.ptemp.Text ^ 2) + string17 * (.ptemp.Text ^ 3)
                            End If

                            'Calculating the liquid vapor pressure 
                            If (string21 = "?" Or string22 = "?" Or string18 = "?" Or string19 = "?" Or string20 = "?") Then
                                ' Label24's "No Data" makes the range check below skip vptemp.
                                .Label23.Text = 0
                                ' Zero limits are written so the range labels still hold numbers
                                ' when the pressure row says "No Data".
                                .Label7.Text = 0
                                .Label24.Text = "No Data"
                            Else
                                ' The two limits are stored with 273 added. For example, string21
                                ' = -73 gives 200 in Label23; vptemp is later compared against
                                ' these sums.
                                .Label23.Text = string21 + 273
                                .Label7.Text = string22 + 273
                                ' This first value uses the lower limit (already in kelvin) plus
                                ' the string20 term. It is what stays shown when vptemp is later
                                ' found out of range.
                                .Label24.Text = Math.Exp(string18 - (string19 / (CDbl(.Label23.Text) + string20)))
                            End If
                            ' All 23 fields after the name have been read, so the file is closed
                            ' before the recalculations below, which use only the form and the
                            ' local strings.
                            FileClose(1)
                            ' A ptemp with no text is set to 298. In that case the recalculation
                            ' below is skipped for this lookup.
                            If IsNothing(.ptemp.Text) = True Then
                                .ptemp.Text = 298
                            Else
                                ' The viscosity row is recomputed at the current ptemp, and Val
                                ' turns the formatted power back into a plain number for display.
                                If string10 = "?" Then
                                Else
                                    Dim x As String
                                    x = string10 * (1 / .ptemp.Text - 1 / string11)
                                    .Label28.Text = Val(CStr(10 ^ x))
                                End If
                                ' The heat-capacity row is recomputed here. Only string14 is
                                ' checked before using string15 to string17.
                                If string14 = "?" Then
                                Else
                                    .Label25.Text = Val(string14 + string15 * .ptemp.Text + string16 * (.ptemp.Text ^ 2) + string17 * (.ptemp.Text ^ 3))
                                End If
                                ' A vptemp with no text is set to 298, and the vapour-pressure row
                                ' keeps the value computed at the lower limit.
                                If IsNothing(.vptemp.Text) = True Then
                                    .vptemp.Text = 298
                                Else
                                    ' With no pressure constants there is nothing to evaluate, and
                                    ' vptemp is left as typed.
                                    If .Label24.Text = "No Data" Then
                                    Else
                                        ' vptemp must lie between the stored limits, inclusive.
                                        ' For example, with limits 200 and 400, a vptemp of 500 is
                                        ' replaced by 200, while a vptemp of 300 gives
                                        ' exp(string18 − string19 / (300 + string20)).
                                        If Val(.vptemp.Text) < Val(.Label23.Text) Or Val(.vptemp.Text) > Val(.Label7.Text) Then
                                            .vptemp.Text = .Label23.Text
                                        Else
                                            ' Worked case: string18 = 10, string19 = 1000,
                                            ' string20 = 0 and vptemp = 200 give exp(10 − 5) =
                                            ' exp(5), about 148.4.
                                            .Label24.Text = Val(CStr(Math.Exp(string18 - (string19 / (CDbl(.vptemp.Text) + string20)))))
                                        End If
                                    End If
                                End If
                            End If
                            ' Leaves before the herror label, since the file has already been
                            ' closed above.
                            Exit Sub
                        Else
                            ' A non-matching field at the end of the file closes it and ends the
                            ' search with no labels changed.
                            If EOF(1) Then
                                FileClose(1)
                                Exit Sub
                            End If
                        End If
                    Loop
                ' Periodic records are the name plus 6 values. On a match they fill the ppro form
                ' instead of the main form's labels.
                Case "\peridat"
                    If Not dataname = "" Then
                        FileOpen(1, Application.StartupPath & "\datafiles" & data1_file, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                        'Search Name in File 
                        Do Until EOF(1)
                            Input(1, hfound)
                            Input(1, string1)
                            Input(1, string2)
                            Input(1, string3)
                            Input(1, string4)
                            Input(1, string5)
                            Input(1, string6)
                            If UCase(hfound) = UCase(dataname) Then
                                ' string1 to string6 go to znum, mlmass, delem, mpelem, bpelem and
                                ' shelem, and the matched name goes to elname.
                                ppro.DefInstance.bpelem.Text = string5
                                ppro.DefInstance.delem.Text = string3
                                ppro.DefInstance.elname.Text = hfound
                                ppro.DefInstance.mpelem.Text = string4
                                ppro.DefInstance.shelem.Text = string6
                                ppro.DefInstance.znum.Text = string1
                                ppro.DefInstance.mlmass.Text = string2
                                ' ntrons is the whole part of string2 minus string1. For example,
                                ' 12.011 and 6 give 12 − 6 = 6.
                                ppro.DefInstance.ntrons.Text = Fix(string2) - string1
                                ' tmw keeps a running sum: each matched element adds its string2.
                                ' For example, starting at 0, a lookup with string2 = 12.011
                                ' leaves 12.011, and a second lookup adds its own value on top.
                                periodic.DefInstance.tmw.Text = Val(periodic.DefInstance.tmw.Text) + Val(string2)
                                ' The file is closed before ShowDialog, which blocks until the
                                ' dialog is dismissed.
                                FileClose(1)
                                ppro.DefInstance.ShowDialog()
                                Exit Sub
                            Else
                                If EOF(1) Then
                                    FileClose(1)
                                    Exit Sub
                                End If
                            End If
                        Loop
                    End If
            End Select
        End With
' This label is also reached with no error when a branch falls out of the Select. Err.Number is
' then 0, no Case matches, and the sub simply ends.
herror:
        Select Case Err.Number
            ' Errors numbered 1 to 1000 show a message box with the number and description
            ' appended.
            Case 1 To 1000
                MsgBox("Data File is Corrupt ! notify www.chemdata-support.example" & Err.Number & Err.Description)
                ' Resume Next continues with the statement after the one that failed. For example,
                ' a non-numeric field in a formula leaves that label unchanged, and the lookup
                ' carries on with the next row.
                Resume Next
        End Select
    End Sub

    ''' <summary>
    ''' im_type picks the action: 1 loads imfile from the image folder, 2 asks the user for a
    ''' picture, 3 and 4 zoom in and out by 5 percent, and 5 to 8 rotate or flip the current image.
    ''' Other values only set the size mode and refresh.
    ''' </summary>
    Public Sub load_image(ByVal im_type, ByVal imfile)
        With MainForm.DefInstance
            ' The picture is stretched to pb1, so a zoom that resizes pb1 enlarges it; a loaded image
            ' sizes pb1 to itself and a quarter turn swaps its sides.
            .pb1.SizeMode = PictureBoxSizeMode.StretchImage
            Select Case im_type
                Case 1
                    Try
                        ' The path is built with backslashes and then converted to the platform's
                        ' directory separator. imfile is expected to start with a separator, since
                        ' none is added between "\image" and it.
                        .pb1.Image = Image.FromFile((Application.StartupPath + "\image" + imfile).Replace("\", IO.Path.DirectorySeparatorChar))
                        ' pb1 starts at the image's own pixel size, which resets any earlier zoom.
                        .pb1.Size = .pb1.Image.Size
                    Catch e As Exception
                        ' If loading fails, the stack trace goes to the console, and pb1 keeps its
                        ' previous image and size.
                        Console.WriteLine(e.StackTrace)
                    End Try
                Case 2
                    Try
                        ' A new dialog is created on every call and stored in the form's dlgfile
                        ' field.
                        .dlgfile = New OpenFileDialog
                        'Set the Filter property so only the proper kind of file will be displayed
                        .dlgfile.Filter = "JPEG Images (*.jpg,*.jpeg)|*.jpg;*.jpeg|Gif Images (*.gif)|*.gif|Bitmaps (*.bmp)|*.bmp"
                        'Set an inital FilterIndex
                        .dlgfile.FilterIndex = 1
                        Dim file As String
                        'Show the FileDialog
                        If .dlgfile.ShowDialog() = DialogResult.OK Then
                            'Get the selected file
                            file = .dlgfile.FileName
                            ' The chosen file is loaded by its full path. Cancelling the dialog
                            ' leaves pb1 unchanged.
                            .pb1.Image = Image.FromFile(file)
                            .pb1.Size = .pb1.Image.Size
                        End If
                    Catch e As Exception
                        Console.WriteLine(e.StackTrace)
                    End Try
                Case 3
                    ' Zoom in: the top-left corner moves up and left by 2.5 percent of the size
                    ' while the size grows by 5 percent, so the centre stays put. For example, a
                    ' 200 by 200 box at (100, 100) becomes 210 by 210 at (95, 95), still centred
                    ' on 200.
                    .pb1.Top = .pb1.Top - (.pb1.Height * 0.025)
                    .pb1.Left = .pb1.Left - (.pb1.Width * 0.025)
                    .pb1.Height = .pb1.Height + (.pb1.Height * 0.05)
                    .pb1.Width = .pb1.Width + (.pb1.Width * 0.05)
                Case 4
                    ' Zoom out mirrors the step above. However, 5 percent of the larger size is
                    ' taken off, so 210 shrinks to 199.5 after rounding, not back to 200.
                    .pb1.Top = .pb1.Top + (.pb1.Height * 0.025)
                    .pb1.Left = .pb1.Left + (.pb1.Width * 0.025)
                    .pb1.Height = .pb1.Height - (.pb1.Height * 0.05)
                    .pb1.Width = .pb1.Width - (.pb1.Width * 0.05)
                Case 5
                    ' Cases 5 to 8 change the Image object's pixels in place with quarter turns,
                    ' two of them combined with a horizontal flip.
                    .pb1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
                Case 6
                    .pb1.Image.RotateFlip(RotateFlipType.Rotate90FlipX)
                Case 7
                    .pb1.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
                Case 8
                    .pb1.Image.RotateFlip(RotateFlipType.Rotate270FlipX)
            End Select
            ' Size takes width then height, so the old height becomes the width. For example, 300
            ' by 200 becomes 200 by 300. This runs for every im_type above 4, which covers the
            ' four rotation cases.
            If im_type > 4 Then .pb1.Size = New Size(.pb1.Height, .pb1.Width)
            ' Refresh repaints pb1 immediately. The rotated pixels belong to the Image object,
            ' which the control is not told has changed.
            .pb1.Refresh()
        End With
    End Sub
End Module
