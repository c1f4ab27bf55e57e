Imports System.IO
''' <summary>
''' Form whose controls are shown or hidden according to an activation record kept in SystemER.txt
''' in the user's temp folder; the record is checked once when the form loads.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Shared, so every submit on any instance draws from one seeded sequence.
    ''' </summary>
    Private Shared randomizer As Random = New Random()

    Private Sub TextBoxFirstName_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFirstName.TextChanged

    End Sub

    Private Sub LabelFN_Click(sender As Object, e As EventArgs) Handles LabelFN.Click

    End Sub

    Private Sub TextBoxEmail_TextChanged(sender As Object, e As EventArgs) Handles TextBoxEmail.TextChanged

    End Sub

    Private Sub TextBoxDesignation_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDesignation.TextChanged

    End Sub

    Private Sub TextBoxCompany_TextChanged(sender As Object, e As EventArgs) Handles TextBoxCompany.TextChanged

    End Sub

    Private Sub TextBoxAddress_TextChanged(sender As Object, e As EventArgs) Handles TextBoxAddress.TextChanged

    End Sub

    Private Sub TextBoxLastName_TextChanged(sender As Object, e As EventArgs) Handles TextBoxLastName.TextChanged

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before the form is first shown, so textFileCreate alone decides whether the
        ' controls start visible.
        textFileCreate()

    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click

    End Sub

    Private Sub ButtonSubmit_Click(sender As Object, e As EventArgs) Handles ButtonSubmit.Click
        ' Both calls read SystemER.txt and throw if it is absent; their return values are not used
        ' here.
        lastlineread()
        CheckActivation()

        ' Next(9999999, 1000000000) excludes its upper bound, so the number ranges from 9999999 to
        ' 999999999.
        LabelOutput.Text = "PDSR : " + Convert.ToString(randomizer.Next(9999999, 1000000000))

    End Sub

    ''' <summary>
    ''' Only direct children of the form are walked, so text boxes inside panels or group boxes keep
    ''' their text; the exact type test also skips subclasses of TextBox.
    ''' </summary>
    Public Sub ClearControls()
        For Each ctrl As Control In Controls
            If ctrl.GetType() Is GetType(TextBox) Then
                ctrl.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hides every top-level control, buttons and labels included, leaving an empty form until
    ''' UnhideControls runs.
    ''' </summary>
    Public Sub hideControls()
        For Each ctrl As Control In Controls
            ctrl.Visible = False

        Next
    End Sub

    Public Sub UnhideControls()
        For Each ctrl As Control In Controls
            ctrl.Visible = True

        Next
    End Sub

    ''' <summary>
    ''' Each record line is "key-date", where the date is today plus 8 days; only the last line is
    ''' checked, so every new key is appended after the older ones.
    ''' </summary>
    Public Sub textFileCreate()
        Dim file As StreamWriter
        Dim tempfile As String
        Dim keyy As String
        tempfile = System.IO.Path.GetTempPath()
        If (System.IO.File.Exists(tempfile & "\SystemER.txt")) Then
            Dim lastLine As String = lastlineread()
            ' lastlineread gives Nothing only when the file has no lines at all.
            If lastLine Is Nothing Then
                keyy = InputBox("Please Enter Actiation Key", "IXRAVEX")

                Dim status As Boolean

                ' With an empty file no line can match, so any key typed here counts as unused.
                status = alreadyused(keyy)
                If Not status Then
                    'use leftovers
                    If keyy = "" Then
                    Else
                        file = My.Computer.FileSystem.OpenTextFileWriter(tempfile & "\SystemER.txt", True)
                        file.WriteLine(keyy & "-" & Today.AddDays(8))
                        file.Close()
                        ' Controls are hidden even after a key is accepted; they are shown only on
                        ' a later load whose last record passes the checks below.
                        hideControls()
                    End If
                Else    'already used. new key needed
                    hideControls()
                    MsgBox("key already used")
                    hideControls()
                End If
            ElseIf "75DXSI47KJO74GVNX67CNC,66LMAG77GEK76ROSN53MLB,83AARV58IEX78QUTD67JYB,69HSCK54UHK65OPOO47EFF,81TMFK62AIH73TNYO52WLH,67VMIS67FWP87QYKF60YVJ,80CMSG75JHC73LDVW54JND,70XQQA51EGE77VRXY46WEN,87MWND65NHS67NWOJ72NVW,75FYSR78FLS69UHYY48LHF,67IQMN65JCJ76COQD65WYN,83KESK66XPH80UVNS74RKR" Like "*" + lastLine.Split("-")(0) + "*" Then
                ' Split("-")(1) holds only the text between the first and second hyphen, and CDate
                ' reads it with the current culture; the record stays valid until that date's
                ' midnight passes.
                If (CDate(lastLine.Split("-")(1).Trim) > Now) Then
                    UnhideControls()

                Else
                    keyy = InputBox("Please Enter Actiation Key", "IXRAVEX")
                    Dim status As Boolean

                    status = alreadyused(keyy)
                    If Not status Then
                        'use leftovers
                        If keyy = "" Then
                        Else
                            file = My.Computer.FileSystem.OpenTextFileWriter(tempfile & "\SystemER.txt", True)
                            file.WriteLine(keyy & "-" & Today.AddDays(8))
                            file.Close()
                            hideControls()
                        End If
                    Else    'already used. new key needed
                        MsgBox("Not Activated")
                        hideControls()
                    End If
                End If
            Else
                ' Reached when the stored key's text is not found in the list.
                MsgBox("activation expired.")
                hideControls()

                keyy = InputBox("Please Enter Actiation Key", "IXRAVEX")
                Dim status As Boolean

                status = alreadyused(keyy)
                If Not status Then
                    'use leftovers
                    If keyy = "" Then
                    Else
                        file = My.Computer.FileSystem.OpenTextFileWriter(tempfile & "\SystemER.txt", True)
                        file.WriteLine(keyy & "-" & Today.AddDays(8))
                        file.Close()
                        hideControls()
                    End If
                End If
            End If
        Else
            ' Opening for append creates the file before the key prompt appears.
            file = My.Computer.FileSystem.OpenTextFileWriter(tempfile & "\SystemER.txt", True)
            keyy = InputBox("Please Enter Actiation Key", "IXRAVEX")

            Dim status As Boolean

            status = alreadyused(keyy)
            If keyy = "" Then
            Else
                file.WriteLine(keyy & "-" & Today.AddDays(8))
                file.Close()

                hideControls()
            End If
        End If


    End Sub


    Public Function CheckActivation() As String
        Dim tempfile As String
        tempfile = System.IO.Path.GetTempPath()
        Dim fileReader As String
        ' Returns the whole file as one string.
        fileReader = My.Computer.FileSystem.ReadAllText(tempfile + "\SystemER.txt")
        Return fileReader.ToString()

    End Function
    ''' <summary>
    ''' A last line that is blank comes back as an empty string, not Nothing; an empty file falls
    ''' through and returns Nothing.
    ''' </summary>
    Public Function lastlineread() As String
        Dim tempfile As String
        tempfile = System.IO.Path.GetTempPath()
        Dim Lines() As String = System.IO.File.ReadAllLines(tempfile + "\SystemER.txt")

        If Lines.Length = 0 Then
            ' no lines have been read
        Else
            Return Lines(Lines.Length - 1).ToString()
        End If

    End Function

    ''' <summary>
    ''' Returns True on the first line containing the key. When reading fails, the message is shown
    ''' and the default False is returned.
    ''' </summary>
    Public Function alreadyused(ByVal keyy As String) As Boolean
        Dim tempfile As String
        tempfile = System.IO.Path.GetTempPath()
        Try
            Dim lines As String() = System.IO.File.ReadAllLines(tempfile & "\SystemER.txt")
            Dim line As String

            Dim used As Boolean = False
            Dim i As Integer
            If lines.Length = 0 Then
                ' no lines have been read
            Else
                For i = 0 To lines.Length - 1
                    line = lines(i)
                    ' Like treats ?, #, * and [ in the key as pattern characters; with key "AB", a
                    ' line such as "XAB1-…" counts as used.
                    If line Like "*" & keyy & "*" Then
                        used = True
                        GoTo endd
                    End If
                Next


            End If
endd:
            Return used

        Catch e As Exception
            MsgBox(e.Message)
        End Try
    End Function

    Private Sub ButtonNew_Click(sender As Object, e As EventArgs) Handles ButtonNew.Click
        ' Resets only the top-level text boxes; visibility is left unchanged.
        ClearControls()

    End Sub


End Class
