''' <summary>
''' Holds the program's shared state and copies the twelve buttons between LiveConfig and the rows
''' of text boxes on f_main_config. Both copy routines index Buttons(0) through Buttons(11) directly
''' and never add entries, so LiveConfig.Buttons must already hold at least twelve entries, for
''' example after Loadfile reads a twelve-row file. Loaded is False while live_config_to_GUI writes
''' the boxes and becomes True only once every box is filled.
''' </summary>
Module m_Main
    ''' <summary>
    ''' Set False at the start of live_config_to_GUI and True at its end. If a fill throws partway
    ''' through, it stays False.
    ''' </summary>
    Public Loaded As Boolean
    ''' <summary>
    ''' Loadfile fills this list, GUI_to_Live_Config overwrites its first twelve entries, and
    ''' f_video's KeyDown searches it for matching keys.
    ''' </summary>
    Public LiveConfig As c_objects.C_liveconfig = New c_objects.C_liveconfig
    ''' <summary>
    ''' Log appends every message to this file, which is created on first write.
    ''' </summary>
    Public LogsLocation As String = My.Application.Info.DirectoryPath & "\SydeLia.log"
    ''' <summary>
    ''' Starts as the same path Create_Default_CSV writes to.
    ''' </summary>
    Public current_config As String = My.Application.Info.DirectoryPath & "\default.csv"
    ''' <summary>
    ''' Log adds every message to its Logline collection.
    ''' </summary>
    Public LiveLog As c_objects.C_Log = New c_objects.C_Log
    '----------------------------------------------------------------------------------------------
    '
    ' pushes the GUI to enable you to save it however you like
    '
    '----------------------------------------------------------------------------------------------
    Sub GUI_to_Live_Config()

        'set key and description
        LiveConfig.Buttons(0).Button_KEY = f_main_config.Key1.Text
        ' Text box n maps to index n minus 1. With fewer than twelve entries, an
        ' ArgumentOutOfRangeException stops the copy partway, and fields already assigned keep
        ' their new values. Entries past index 11 are never touched.
        LiveConfig.Buttons(1).Button_KEY = f_main_config.Key2.Text
        LiveConfig.Buttons(2).Button_KEY = f_main_config.Key3.Text
        LiveConfig.Buttons(3).Button_KEY = f_main_config.key4.Text
        LiveConfig.Buttons(4).Button_KEY = f_main_config.key5.Text
        LiveConfig.Buttons(5).Button_KEY = f_main_config.key6.Text
        LiveConfig.Buttons(6).Button_KEY = f_main_config.key7.Text
        LiveConfig.Buttons(7).Button_KEY = f_main_config.key8.Text
        LiveConfig.Buttons(8).Button_KEY = f_main_config.key9.Text
        LiveConfig.Buttons(9).Button_KEY = f_main_config.key10.Text
        LiveConfig.Buttons(10).Button_KEY = f_main_config.key11.Text
        LiveConfig.Buttons(11).Button_KEY = f_main_config.key12.Text

        ' Assignments are grouped by field rather than by row, so a failure at a given index
        ' leaves that row's key copied but not its description.
        LiveConfig.Buttons(0).Button_DESC = f_main_config.Description1.Text
        LiveConfig.Buttons(1).Button_DESC = f_main_config.Description2.Text
        LiveConfig.Buttons(2).Button_DESC = f_main_config.Description3.Text
        LiveConfig.Buttons(3).Button_DESC = f_main_config.Description4.Text
        LiveConfig.Buttons(4).Button_DESC = f_main_config.Description5.Text
        LiveConfig.Buttons(5).Button_DESC = f_main_config.Description6.Text
        LiveConfig.Buttons(6).Button_DESC = f_main_config.Description7.Text
        LiveConfig.Buttons(7).Button_DESC = f_main_config.Description8.Text
        LiveConfig.Buttons(8).Button_DESC = f_main_config.Description9.Text
        LiveConfig.Buttons(9).Button_DESC = f_main_config.Description10.Text
        LiveConfig.Buttons(10).Button_DESC = f_main_config.Description11.Text
        LiveConfig.Buttons(11).Button_DESC = f_main_config.Description12.Text

        ' The URI copied here is what f_video later passes to the main form's browser control.
        LiveConfig.Buttons(0).Button_URI = f_main_config.URI1.Text
        LiveConfig.Buttons(1).Button_URI = f_main_config.URI2.Text
        LiveConfig.Buttons(2).Button_URI = f_main_config.URI3.Text
        LiveConfig.Buttons(3).Button_URI = f_main_config.URI4.Text
        LiveConfig.Buttons(4).Button_URI = f_main_config.URI5.Text
        LiveConfig.Buttons(5).Button_URI = f_main_config.URI6.Text
        LiveConfig.Buttons(6).Button_URI = f_main_config.URI7.Text
        LiveConfig.Buttons(7).Button_URI = f_main_config.URI8.Text
        LiveConfig.Buttons(8).Button_URI = f_main_config.URI9.Text
        LiveConfig.Buttons(9).Button_URI = f_main_config.URI10.Text
        LiveConfig.Buttons(10).Button_URI = f_main_config.URI11.Text
        LiveConfig.Buttons(11).Button_URI = f_main_config.URI12.Text

        ' These strings may be absolute paths or paths relative to the application directory that
        ' start with a backslash. f_video checks both forms.
        LiveConfig.Buttons(0).Button_ImageLocation = f_main_config.Image1.Text
        LiveConfig.Buttons(1).Button_ImageLocation = f_main_config.image2.Text
        LiveConfig.Buttons(2).Button_ImageLocation = f_main_config.image3.Text
        LiveConfig.Buttons(3).Button_ImageLocation = f_main_config.image4.Text
        LiveConfig.Buttons(4).Button_ImageLocation = f_main_config.image5.Text
        LiveConfig.Buttons(5).Button_ImageLocation = f_main_config.image6.Text
        LiveConfig.Buttons(6).Button_ImageLocation = f_main_config.image7.Text
        LiveConfig.Buttons(7).Button_ImageLocation = f_main_config.image8.Text
        LiveConfig.Buttons(8).Button_ImageLocation = f_main_config.image9.Text
        LiveConfig.Buttons(9).Button_ImageLocation = f_main_config.image10.Text
        LiveConfig.Buttons(10).Button_ImageLocation = f_main_config.image11.Text
        LiveConfig.Buttons(11).Button_ImageLocation = f_main_config.image12.Text

    End Sub
    '----------------------------------------------------------------------------------------------
    '
    ' pushes the live config into the GUI
    '
    '----------------------------------------------------------------------------------------------
    Sub live_config_to_GUI()
        Loaded = False
        'set key and description
        f_main_config.Key1.Text = LiveConfig.Buttons(0).Button_KEY
        ' Index n minus 1 fills box n. Missing entries throw before Loaded is set back to True, so
        ' the boxes are left partly refreshed.
        f_main_config.Key2.Text = LiveConfig.Buttons(1).Button_KEY
        f_main_config.Key3.Text = LiveConfig.Buttons(2).Button_KEY
        f_main_config.key4.Text = LiveConfig.Buttons(3).Button_KEY
        f_main_config.key5.Text = LiveConfig.Buttons(4).Button_KEY
        f_main_config.key6.Text = LiveConfig.Buttons(5).Button_KEY
        f_main_config.key7.Text = LiveConfig.Buttons(6).Button_KEY
        f_main_config.key8.Text = LiveConfig.Buttons(7).Button_KEY
        f_main_config.key9.Text = LiveConfig.Buttons(8).Button_KEY
        f_main_config.key10.Text = LiveConfig.Buttons(9).Button_KEY
        f_main_config.key11.Text = LiveConfig.Buttons(10).Button_KEY
        f_main_config.key12.Text = LiveConfig.Buttons(11).Button_KEY

        ' Descriptions follow all twelve keys, so any text-changed side effects see keys updated
        ' before descriptions.
        f_main_config.Description1.Text = LiveConfig.Buttons(0).Button_DESC
        f_main_config.Description2.Text = LiveConfig.Buttons(1).Button_DESC
        f_main_config.Description3.Text = LiveConfig.Buttons(2).Button_DESC
        f_main_config.Description4.Text = LiveConfig.Buttons(3).Button_DESC
        f_main_config.Description5.Text = LiveConfig.Buttons(4).Button_DESC
        f_main_config.Description6.Text = LiveConfig.Buttons(5).Button_DESC
        f_main_config.Description7.Text = LiveConfig.Buttons(6).Button_DESC
        f_main_config.Description8.Text = LiveConfig.Buttons(7).Button_DESC
        f_main_config.Description9.Text = LiveConfig.Buttons(8).Button_DESC
        f_main_config.Description10.Text = LiveConfig.Buttons(9).Button_DESC
        f_main_config.Description11.Text = LiveConfig.Buttons(10).Button_DESC
        f_main_config.Description12.Text = LiveConfig.Buttons(11).Button_DESC

        ' URIs are copied as stored and are not checked.
        f_main_config.URI1.Text = LiveConfig.Buttons(0).Button_URI
        f_main_config.URI2.Text = LiveConfig.Buttons(1).Button_URI
        f_main_config.URI3.Text = LiveConfig.Buttons(2).Button_URI
        f_main_config.URI4.Text = LiveConfig.Buttons(3).Button_URI
        f_main_config.URI5.Text = LiveConfig.Buttons(4).Button_URI
        f_main_config.URI6.Text = LiveConfig.Buttons(5).Button_URI
        f_main_config.URI7.Text = LiveConfig.Buttons(6).Button_URI
        f_main_config.URI8.Text = LiveConfig.Buttons(7).Button_URI
        f_main_config.URI9.Text = LiveConfig.Buttons(8).Button_URI
        f_main_config.URI10.Text = LiveConfig.Buttons(9).Button_URI
        f_main_config.URI11.Text = LiveConfig.Buttons(10).Button_URI
        f_main_config.URI12.Text = LiveConfig.Buttons(11).Button_URI

        ' Image paths are displayed as stored; whether they resolve is decided only when f_video
        ' looks them up.
        f_main_config.Image1.Text = LiveConfig.Buttons(0).Button_ImageLocation
        f_main_config.image2.Text = LiveConfig.Buttons(1).Button_ImageLocation
        f_main_config.image3.Text = LiveConfig.Buttons(2).Button_ImageLocation
        f_main_config.image4.Text = LiveConfig.Buttons(3).Button_ImageLocation
        f_main_config.image5.Text = LiveConfig.Buttons(4).Button_ImageLocation
        f_main_config.image6.Text = LiveConfig.Buttons(5).Button_ImageLocation
        f_main_config.image7.Text = LiveConfig.Buttons(6).Button_ImageLocation
        f_main_config.image8.Text = LiveConfig.Buttons(7).Button_ImageLocation
        f_main_config.image9.Text = LiveConfig.Buttons(8).Button_ImageLocation
        f_main_config.image10.Text = LiveConfig.Buttons(9).Button_ImageLocation
        f_main_config.image11.Text = LiveConfig.Buttons(10).Button_ImageLocation
        f_main_config.image12.Text = LiveConfig.Buttons(11).Button_ImageLocation
        ' Reached only when every assignment above succeeded.
        Loaded = True
    End Sub

End Module
