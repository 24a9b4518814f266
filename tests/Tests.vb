' Runs each job of KnockMeter on the form the program starts with, under Xvfb, and prints
' "N passed, N failed". Message boxes are closed by a timer and their text is recorded.
Imports System.Reflection
Imports WindowsApplication2

Module Tests
    Dim passed, failed As Integer
    ReadOnly shown As New List(Of String)

    Function Main() As Integer
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, AddressOf CloseMessageBoxes
        closer.Start()
        Run("send settings asks for all settings", AddressOf SendNeedsAllSettings)
        Run("send settings needs a connection", AddressOf SendNeedsConnection)
        Run("connect needs a selected port", AddressOf ConnectNeedsPort)
        Console.WriteLine($"{passed} passed, {failed} failed")
        Return If(failed = 0, 0, 1)
    End Function

    Sub Run(name As String, test As Action)
        shown.Clear()
        Try
            test()
            passed += 1
            Console.WriteLine("PASS " & name)
        Catch ex As Exception
            failed += 1
            Console.WriteLine("FAIL " & name & ": " & ex.Message)
        End Try
    End Sub

    ''' <summary>Mono's message box is a form; its text lies in a private field.</summary>
    Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.Close()
        Next
    End Sub

    Function NewMeter() As KnockMeter
        Dim meter As New KnockMeter
        meter.Show()
        Application.DoEvents()
        Return meter
    End Function

    Sub Expect(expected As Object, actual As Object)
        If Not Equals(expected, actual) Then Throw New Exception($"expected <{expected}> but got <{actual}>")
    End Sub

    Sub SendNeedsAllSettings()
        Using meter = NewMeter()
            meter.ComboBox1.SelectedIndex = 3
            meter.BtnSend.Enabled = True
            meter.BtnSend.PerformClick()
            Expect("Please input all settings, Use the ones from current settings to get started", shown.LastOrDefault())
        End Using
    End Sub

    Sub SendNeedsConnection()
        Using meter = NewMeter()
            For Each combo In {meter.ComboBox1, meter.ComboBox2, meter.ComboBox3, meter.ComboBox4, meter.ComboBox5, meter.ComboBox6}
                combo.SelectedIndex = 1
            Next
            Expect(True, meter.Freq.Visible)
            meter.BtnSend.Enabled = True
            meter.BtnSend.PerformClick()
            Expect("NOT Connected!!", shown.LastOrDefault())
        End Using
    End Sub

    Sub ConnectNeedsPort()
        Using meter = NewMeter()
            ' Clearing the choice hands an empty name to the closed port, which refuses it.
            Try
                meter.cmbPort.SelectedIndex = -1
            Catch ex As ArgumentException
            End Try
            meter.BtnConnect.PerformClick()
            Expect("PORT NOT SELECTED", shown.FirstOrDefault())
        End Using
    End Sub
End Module
