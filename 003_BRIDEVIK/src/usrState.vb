''' <summary>
''' State or province picker. Each entry reads "AL - Alabama"; State is the two-letter code.
''' StateChanged is raised when the user picks another entry, not when State is set in code.
''' </summary>
Public Class usrState
    Public Event StateChanged(ByVal NewState As String)

    Private bSetting As Boolean = False
    Private Shared ReadOnly States() As String = { _
        "AL - Alabama", "AK - Alaska", "AZ - Arizona", "AR - Arkansas", "CA - California", "CO - Colorado", _
        "CT - Connecticut", "DE - Delaware", "DC - District of Columbia", "FL - Florida", "GA - Georgia", _
        "HI - Hawaii", "ID - Idaho", "IL - Illinois", "IN - Indiana", "IA - Iowa", "KS - Kansas", _
        "KY - Kentucky", "LA - Louisiana", "ME - Maine", "MD - Maryland", "MA - Massachusetts", _
        "MI - Michigan", "MN - Minnesota", "MS - Mississippi", "MO - Missouri", "MT - Montana", _
        "NE - Nebraska", "NV - Nevada", "NH - New Hampshire", "NJ - New Jersey", "NM - New Mexico", _
        "NY - New York", "NC - North Carolina", "ND - North Dakota", "OH - Ohio", "OK - Oklahoma", _
        "OR - Oregon", "PA - Pennsylvania", "RI - Rhode Island", "SC - South Carolina", "SD - South Dakota", _
        "TN - Tennessee", "TX - Texas", "UT - Utah", "VT - Vermont", "VA - Virginia", "WA - Washington", _
        "WV - West Virginia", "WI - Wisconsin", "WY - Wyoming", "AS - American Samoa", "GU - Guam", _
        "MP - Northern Mariana Islands", "PR - Puerto Rico", "VI - Virgin Islands", _
        "AB - Alberta", "BC - British Columbia", "MB - Manitoba", "NB - New Brunswick", _
        "NL - Newfoundland and Labrador", "NS - Nova Scotia", "NT - Northwest Territories", "NU - Nunavut", _
        "ON - Ontario", "PE - Prince Edward Island", "QC - Quebec", "SK - Saskatchewan", "YT - Yukon"}

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ComboBox1.Items.AddRange(States)
    End Sub

    ''' <summary>
    ''' The two-letter code of the entry shown, or "" when none is. Setting a code that is not in
    ''' the list shows the code itself.
    ''' </summary>
    Public Property State() As String
        Get
            Dim s As String = ComboBox1.Text.Trim
            If ComboBox1.SelectedIndex > -1 Then s = ComboBox1.SelectedItem.ToString
            If s.Length > 2 Then s = s.Substring(0, 2)
            Return s.ToUpper
        End Get
        Set(ByVal value As String)
            Dim code As String = (value & "").Trim.ToUpper
            If code.Length > 2 Then code = code.Substring(0, 2)
            If code = State Then Return
            bSetting = True
            Try
                Dim i As Integer
                ComboBox1.SelectedIndex = -1
                For i = 0 To ComboBox1.Items.Count - 1
                    If ComboBox1.Items(i).ToString.StartsWith(code & " ") Then
                        ComboBox1.SelectedIndex = i
                        Exit For
                    End If
                Next
                If ComboBox1.SelectedIndex = -1 Then ComboBox1.Text = code
            Finally
                bSetting = False
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The control's text is its state code, so setting it shows that state.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            If ComboBox1 Is Nothing Then Return ""
            Return State
        End Get
        Set(ByVal value As String)
            If ComboBox1 IsNot Nothing Then State = value
        End Set
    End Property

    Public Property Disable() As Boolean
        Get
            Return Not ComboBox1.Enabled
        End Get
        Set(ByVal value As Boolean)
            ComboBox1.Enabled = Not value
        End Set
    End Property

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If bSetting Or ComboBox1.SelectedIndex = -1 Then Return
        RaiseEvent StateChanged(ComboBox1.SelectedItem.ToString)
    End Sub

End Class
