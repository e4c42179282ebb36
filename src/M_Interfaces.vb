''' <summary>
''' Moves button settings between CSV files, the shared LiveConfig list and the config form, and
''' records messages. Loadfile replaces LiveConfig.Buttons with one entry per data row of a
''' four-column CSV (key, description, URI, image location) and skips the header line; savefile
''' writes the form's twelve rows of text boxes back out in that same layout through CsvLine, so a
''' saved file loads back field for field. Create_Default_CSV writes a twelve-row starter file
''' beside the executable. Log puts each message on screen, in LiveLog and in the log file, and the
''' file routines report failure as False instead of throwing.
''' </summary>
Module m_interfaces


    '----------------------------------------------------------------------------------------------
    '
    ' loads an external csv file to the liveconfig
    '
    '----------------------------------------------------------------------------------------------
    Function Loadfile(filepath As String)
        ' Any exception that escapes the per-row handler lands in the outer Catch and returns
        ' False. This includes a missing or unreadable file, or a row with fewer than four fields
        ' throwing IndexOutOfRangeException. Rows read before it, plus the partly filled entry,
        ' stay in the list.
        Try
            ' Clearing first means the list holds only this file's rows. If the file cannot be
            ' opened, the list is left empty.
            LiveConfig.Buttons.Clear()
            'create the parser to interpret the CSV file
            Using MyReader As New Microsoft.VisualBasic.FileIO.
                                          TextFieldParser(filepath)
                'define the Reader
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                ' TextFieldParser treats quoted fields as enclosed by default, so a comma inside a
                ' field quoted by CsvLine stays in one field.
                MyReader.SetDelimiters(",")
                ' The first line is the header that savefile and Create_Default_CSV write, not a button.
                MyReader.ReadLine()
                Dim currentRow As String()
                ' Loop through the fields in the file.
                Dim counter As Integer = 0
                ' Reading default.csv yields twelve entries at indices 0 to 11, which is the count
                ' both copy routines in m_Main index into.
                While Not MyReader.EndOfData
                    Try
                        currentRow = MyReader.ReadFields()
                        ' Fields past the fourth are ignored.
                        LiveConfig.Buttons.Add(New c_objects.C_Buttonconfigs)
                        LiveConfig.Buttons(counter).Button_KEY = currentRow(0)
                        LiveConfig.Buttons(counter).Button_DESC = currentRow(1)
                        LiveConfig.Buttons(counter).Button_URI = currentRow(2)
                        LiveConfig.Buttons(counter).Button_ImageLocation = currentRow(3)
                        ' counter always equals Count after a row, so it is the index the next Add
                        ' will land at. After the third row it is 3, and the fourth row fills
                        ' Buttons(3).
                        counter = LiveConfig.Buttons.Count

                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        ' ReadFields throws before Add runs, so a malformed line, such as one with
                        ' an unmatched quote, adds nothing and the loop moves on to the next line.
                        Log(ex.Message)
                    End Try

                End While

            End Using
            ' The title changes only after the whole file has been read.
            f_main_config.Text = "Config: " & filepath
            Return True
        Catch x As Exception
            ' On failure the title keeps the previous path and nothing is logged.
            Return False
        End Try
    End Function
    '----------------------------------------------------------------------------------------------
    '
    ' save the GUI into a file (one that you know the location of)
    '
    '----------------------------------------------------------------------------------------------
    Function savefile(filepath As String)
        Try
            Dim file As System.IO.StreamWriter
            ' With no append flag, StreamWriter overwrites an existing file at this path.
            file = New System.IO.StreamWriter(filepath)
            ' A header plus exactly twelve rows, one per row of text boxes, in box order 1 to 12.
            ' CsvLine quotes a field that holds a comma or a quote, so Loadfile reads it back as typed.
            file.WriteLine("Button,Button_Description,Syrinscape_URI,Image_Location")
            ' Values come straight from the text boxes rather than from LiveConfig, so edits are
            ' saved even if GUI_to_Live_Config has not run.
            file.WriteLine(CsvLine(f_main_config.Key1.Text, f_main_config.Description1.Text, f_main_config.URI1.Text, f_main_config.Image1.Text))
            file.WriteLine(CsvLine(f_main_config.Key2.Text, f_main_config.Description2.Text, f_main_config.URI2.Text, f_main_config.image2.Text))
            file.WriteLine(CsvLine(f_main_config.Key3.Text, f_main_config.Description3.Text, f_main_config.URI3.Text, f_main_config.image3.Text))
            file.WriteLine(CsvLine(f_main_config.key4.Text, f_main_config.Description4.Text, f_main_config.URI4.Text, f_main_config.image4.Text))
            file.WriteLine(CsvLine(f_main_config.key5.Text, f_main_config.Description5.Text, f_main_config.URI5.Text, f_main_config.image5.Text))
            file.WriteLine(CsvLine(f_main_config.key6.Text, f_main_config.Description6.Text, f_main_config.URI6.Text, f_main_config.image6.Text))
            file.WriteLine(CsvLine(f_main_config.key7.Text, f_main_config.Description7.Text, f_main_config.URI7.Text, f_main_config.image7.Text))
            file.WriteLine(CsvLine(f_main_config.key8.Text, f_main_config.Description8.Text, f_main_config.URI8.Text, f_main_config.image8.Text))
            file.WriteLine(CsvLine(f_main_config.key9.Text, f_main_config.Description9.Text, f_main_config.URI9.Text, f_main_config.image9.Text))
            file.WriteLine(CsvLine(f_main_config.key10.Text, f_main_config.Description10.Text, f_main_config.URI10.Text, f_main_config.image10.Text))
            file.WriteLine(CsvLine(f_main_config.key11.Text, f_main_config.Description11.Text, f_main_config.URI11.Text, f_main_config.image11.Text))
            file.WriteLine(CsvLine(f_main_config.key12.Text, f_main_config.Description12.Text, f_main_config.URI12.Text, f_main_config.image12.Text))


            ' Close flushes the buffered lines to disk; the file is complete only after this call.
            file.Close()
            Return True
        Catch x As Exception
            ' Failure is reported only through the return value and is not logged.
            Return False
        End Try
    End Function
    ' Joins the fields with commas. A field holding a comma or a quote goes in quotes, with its own
    ' quotes doubled, as TextFieldParser expects.
    Function CsvLine(ParamArray fields As String()) As String
        ' For example, a field a,b becomes "a,b" and say "hi" becomes "say ""hi""", while x is
        ' written unchanged.
        Return String.Join(",", fields.Select(Function(field) If(field.Contains(",") OrElse field.Contains(""""), """" & field.Replace("""", """""") & """", field)))
    End Function
    '----------------------------------------------------------------------------------------------
    '
    ' create a default config CSV for initial setup if there isn't one
    '
    '----------------------------------------------------------------------------------------------
    Sub Create_Default_CSV()
        ' This is the same path m_Main.current_config starts with.
        Dim FilePath As String = My.Application.Info.DirectoryPath & "\default.csv"
        Try
            Dim file As System.IO.StreamWriter
            ' An existing file at this path is overwritten; this method does no existence check
            ' itself.
            file = New System.IO.StreamWriter(FilePath)
            file.WriteLine("Button,Button_Description,Syrinscape_URI,Image_Location")
            ' Image paths begin with a backslash so that f_video can append them to the
            ' application directory.
            file.WriteLine("1,1 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMtZmlyZS1zcGVsbA/play/,\Images\icecave.jpg")
            file.WriteLine("2,2 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMtbGlnaHRlbmluZy1zcGVsbA/play/,\Images\forest.jpg")
            file.WriteLine("3,3 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMtaWNlLXNwZWxs/play/,\Images\icecave.jpg")
            file.WriteLine("4,4 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMtYmxhZGUtc3BlbGw/play/,\Images\tavern.jpg")
            file.WriteLine("5,5 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMtY2hhcm0tc3BlbGw/play/,\Images\forest.jpg")
            file.WriteLine("6,6 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMtb29vb29vbw/play/,\Images\icecave.jpg")
            file.WriteLine("7,7 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMtYWhoaGhoaA/play/,\Images\forest.jpg")
            file.WriteLine("8,8 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMtZ2FzcA/play/,\Images\tavern.jpg")
            file.WriteLine("9,9 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMtaHV6emFo/play/,\Images\icecave.jpg")
            file.WriteLine("10,10 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMteWF5/play/,\Images\forest.jpg")
            file.WriteLine("11,11 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjMtc2FkLXRyb21ib25lYQ/play/,\Images\tavern.jpg")
            file.WriteLine("12,12 on remote control,syrinscape-fantasy:elements/YnVnYmVhci1iYXR0bGU6OjE2Ni1kcmFtYXRpYy1ub3RlLWNvcHk/play/,\Images\icecave.jpg")
            file.Close()


        Catch x As Exception
            ' Write errors are logged rather than thrown, so the caller gets no signal of failure.
            Log("issue writing default CSV file: " & x.Message)
        End Try
    End Sub


    '----------------------------------------------------------------------------------------------
    '
    ' log
    '
    '----------------------------------------------------------------------------------------------
    Function Log(ByVal message As String)
        ' The order is: in-memory list, then screen, then file. The return value reflects only the
        ' file write.
        LiveLog.Logline.Add(message)
        ' Prepending keeps the newest message at the top of the box.
        f_main_config.LiveLog.Text = message & vbCrLf & f_main_config.LiveLog.Text

        'update the logfile
        Try
            Dim logfile As System.IO.StreamWriter
            ' True opens the file in append mode, so the log grows across runs.
            logfile = New System.IO.StreamWriter(LogsLocation, True)
            logfile.WriteLine(message)
            logfile.Close()
            Return True
        Catch ex As Exception
            ' If the file write fails, the message is still in LiveLog and on screen.
            Return False
        End Try
    End Function

End Module
