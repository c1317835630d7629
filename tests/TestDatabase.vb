<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test its own copy of simulation.db, found by the program's settings through the
''' app domain's "DataDirectory", and drives the forms as a user would.
''' </summary>
Friend Module TestDatabase
    Private Const Columns As String = "idy_number, full_name, gender, location, reg_date"

    Sub New()
        ' Mono's settings provider reads the entry assembly's config, and the test host's app domain
        ' has none, so the program's connection string is taken here from the same App.config.
        Dim section = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/simulation.My.MySettings"), Configuration.ClientSettingsSection)
        Dim settings = CType(GetType(simulationDataSet).Assembly.GetType("simulation.My.MySettings").GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
        settings("simulationConnectionString") = section.Settings.Get("simulationConnectionString").Value.ValueXml.InnerText
    End Sub

    Function NewDatabase(ByVal ParamArray records()() As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, "simulation.db")
        IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "simulation.db"), file)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        For Each record As String() In records
            Using connection As New SqliteConnection("Data Source=" & file), command As New SqliteCommand("INSERT INTO register_tbl (" & Columns & ") VALUES (?, ?, ?, ?, ?)", connection)
                For Each value As String In record
                    command.Parameters.Add(New SqliteParameter With {.Value = value})
                Next
                connection.Open()
                command.ExecuteNonQuery()
            End Using
        Next
        Return file
    End Function

    ''' <summary>Every stored row, by ID, as idy_number, full_name, gender, location, reg_date.</summary>
    Function StoredRows(ByVal file As String) As List(Of String())
        Dim rows As New List(Of String())
        Using connection As New SqliteConnection("Data Source=" & file), command As New SqliteCommand("SELECT " & Columns & " FROM register_tbl ORDER BY ID", connection)
            connection.Open()
            Using reader As SqliteDataReader = command.ExecuteReader()
                While reader.Read()
                    rows.Add(Enumerable.Range(0, 5).Select(Function(i) If(reader.IsDBNull(i), Nothing, reader.GetString(i))).ToArray())
                End While
            End Using
        End Using
        Return rows
    End Function

    Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Types text into a box, leaving it as a user would, so that its binding takes the value.</summary>
    Sub Type(ByVal form As Form, ByVal name As String, ByVal text As String)
        Dim box As Control = Find(Of Control)(form, name)
        box.Focus()
        box.Text = text
        form.SelectNextControl(box, True, True, True, True)
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the button, closes the message box it opens and returns that box's text.</summary>
    Function Click(ByVal form As Form, ByVal name As String) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                       ' Mono's message box keeps its text in this field.
                                       message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        Find(Of Button)(form, name).PerformClick()
        timer.Dispose()
        Return message
    End Function
End Module
