''' <summary>
''' The program's configuration, as each report holds it in ConfigReport: the connection string,
''' the language of the labels and the print time.
''' </summary>
Public Class VELSANIA_Function
    ''' <summary>"T" gives Thai; any other value gives English.</summary>
    Public ShowLang As String = "T"

    ''' <summary>The connection string that the configuration names RalveZa.My.MySettings.iclockj2.</summary>
    Public ReadOnly Property SQL_Connection As String
        Get
            Return System.Configuration.ConfigurationManager.ConnectionStrings("RalveZa.My.MySettings.iclockj2").ConnectionString
        End Get
    End Property

    ''' <summary>The print time as text, since the reports put it in TxtDatePrint's Value, where the
    ''' designers' Format no longer applies: in that Format and the reports' en-US culture.</summary>
    Public Function GET_DatePrint() As String
        Return Now.ToString("dd/MMM/yyyy HH:mm:ss", New System.Globalization.CultureInfo("en-US"))
    End Function

    ''' <summary>The text of a label in ShowLang, from the configuration's appSettings key
    ''' ShowLang.Name (for example "E.lblName"). Throws when there is none, so that the caller
    ''' keeps the designer text.</summary>
    Public Function Label_Text(ByVal label As Telerik.Reporting.TextBox) As String
        Dim key As String = ShowLang & "." & label.Name
        Dim text As String = System.Configuration.ConfigurationManager.AppSettings(key)
        If text Is Nothing Then Throw New KeyNotFoundException("No label text " & key & " in the configuration.")
        Return text
    End Function
End Class
