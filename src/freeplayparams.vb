' Reads and writes the value attributes of a freeplay parameters XML file whose path is in
' em4freeplay, and drives the form that edits them. Each read or write loads the whole file from
' disk again, so a write is seen by the next read without any cached state. Base parameters sit
' directly under freeplayparameters, and per-event parameters sit under
' freeplayparameters/events/<event>. The readers return the attribute text, or False when anything
' fails. The writers only change attributes that already exist and then save the whole file.
' Closing the window is turned into a confirmation prompt, while the save button saves and then
' hides the form.
Imports System.Xml
Partial Public Class freeplayparams
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox

    'The chosen fp_params_*.xml file and whether it is the deluxe edition, both set in loadfile
    Public em4freeplay As String
    ''' <summary>
    ''' loadevents_d reads this flag to decide whether to reveal the extra group boxes.
    ''' </summary>
    Public isdeluxe As Boolean

    ''' <summary>
    ''' The function has no declared return type, so it returns Object: the attribute string on
    ''' success, or the Boolean False on failure.
    ''' </summary>
    Public Function basefreeplayparameter(ByVal field As String)
        Try
            Dim xNode As XmlNode
            Dim xDoc As New XmlDocument
            ' With no resolver, the loader does not fetch external resources such as DTDs that the
            ' file refers to.
            xDoc.XmlResolver = Nothing
            xDoc.Load(em4freeplay)

            ' The field is pasted straight into the XPath, so it must be a valid element step. For
            ' example, field "X" gives "//freeplayparameters/X/@value". When nothing matches,
            ' xNode is Nothing and reading .Value throws, which lands in the Catch.
            xNode = xDoc.SelectSingleNode("//freeplayparameters/" & field & "/@value")
            basefreeplayparameter = xNode.Value
        Catch ex As Exception
            ' A missing file, malformed XML, a bad XPath and a missing node all end up here, so
            ' callers cannot tell them apart from each other.
            basefreeplayparameter = False
        End Try
    End Function
    Public Function freeplayparameter(ByVal eventname As String, ByVal field As String)
        Try
            Dim xNode As XmlNode
            Dim xDoc As New XmlDocument
            xDoc.XmlResolver = Nothing
            xDoc.Load(em4freeplay)

            ' For eventname "EFPZombie" and field "AverageFrequency", the query is
            ' "//freeplayparameters/events/EFPZombie/AverageFrequency/@value".
            xNode = xDoc.SelectSingleNode("//freeplayparameters/events/" & eventname & "/" & field & "/@value")
            freeplayparameter = xNode.Value
        Catch ex As Exception
            freeplayparameter = False
        End Try
    End Function
    Public Function isdeluxeversion()
        ' The Object result is converted to Boolean when the code runs. A missing node gives
        ' False. A numeric string such as "3" converts to True, and "0" converts to False.
        If freeplayparameter("EFPZombie", "AverageFrequency") Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Reads the event's Enabled attribute, which seteventstatus writes as "1" or "0".
    ''' </summary>
    Public Function iseventenabled(ByVal eventname As String)
        Dim status As Object

        status = freeplayparameter(eventname, "Enabled")

        ' Only the exact text "1" counts as enabled. "0", any other text and the False returned
        ' for a missing node all give False.
        If status = "1" Then
            Return True
        ElseIf status = "0" Then
            Return False
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' There is no Try here, so failures from Load or Save reach the caller, unlike the readers.
    ''' </summary>
    Private Sub writebasefreeplayparameter(ByVal field As String, ByVal value As String)
        Dim xNode As XmlNode
        Dim xDoc As New XmlDocument
        xDoc.XmlResolver = Nothing
        xDoc.Load(em4freeplay)

        xNode = xDoc.SelectSingleNode("//freeplayparameters/" & field & "/@value")
        ' An attribute that is not there is not created. The file is still saved, just without
        ' that change.
        If Not xNode Is Nothing Then
            xNode.Value = value
        End If
        ' Save rewrites the whole file, including any formatting changes XmlDocument makes on
        ' load.
        xDoc.Save(em4freeplay)
    End Sub
    Private Sub writefreeplayparameter(ByVal eventname As String, ByVal field As String, ByVal value As String)
        Dim xNode As XmlNode
        Dim xDoc As New XmlDocument
        xDoc.XmlResolver = Nothing
        xDoc.Load(em4freeplay)

        ' Uses the same event path as freeplayparameter, so a value written here is what that
        ' function reads next time.
        xNode = xDoc.SelectSingleNode("//freeplayparameters/events/" & eventname & "/" & field & "/@value")
        If Not xNode Is Nothing Then
            xNode.Value = value
        End If
        xDoc.Save(em4freeplay)
    End Sub
    ''' <summary>
    ''' Turns the Boolean into the "1"/"0" text that iseventenabled checks for, and leaves any other
    ''' event fields untouched.
    ''' </summary>
    Private Sub seteventstatus(ByVal eventname As String, ByVal status As Boolean)
        Dim newvalue As String = "0"

        If status = False Then
            newvalue = "0"
        ElseIf status = True Then
            newvalue = "1"
        Else
            newvalue = "0"
        End If

        writefreeplayparameter(eventname, "Enabled", newvalue)
    End Sub
    Private Sub freeplayparams_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every close request is cancelled, so the form object stays alive and can be shown again.
        ' areyousureparams handles the user's choice from there.
        e.Cancel = True
        areyousureparams.Show()
    End Sub
    Private Sub FreeplayParamsSaveExit_Click(sender As Object, e As EventArgs) Handles FreeplayParamsSaveExit.Click
        ' savechanges runs before savechanges_d, and both finish before the form is hidden.
        savechanges()
        savechanges_d()
        ' Hide does not raise FormClosing, so the confirmation prompt is skipped after a save.
        Me.Hide()
    End Sub

    Public Sub loadevents_d()
        ' When isdeluxe is False, nothing is changed. The boxes keep whatever visibility they
        ' already had, because this method never hides them.
        If isdeluxe = True Then
            GroupBox44.Visible = True
            GroupBox36.Visible = True
            GroupBox37.Visible = True
            GroupBox35.Visible = True
            GroupBox34.Visible = True
            GroupBox5.Visible = True
            GroupBox38.Visible = True
            GroupBox39.Visible = True
            GroupBox40.Visible = True
            GroupBox41.Visible = True
            GroupBox42.Visible = True
            GroupBox43.Visible = True
            GroupBox1.Visible = True
        End If
    End Sub
End Class
