' Looks up the address typed in the first text box and shows the reply in the second. A click
' starts a background worker. The worker reads the input through Invoke and downloads a
' comma-separated record. It turns each comma into a line break, strips the quotes and writes the
' result back. Then it re-enables the controls, whether the download worked or raised a
' WebException. Other buttons open a browser page for the same address or show fixed message
' boxes.
Imports System.Threading
Imports System.Net

Public Class Form1

    Private Sub CarbonFiberButton1_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton1.Click
        ' Disabled here, on the UI thread, so a quick second click cannot start another lookup.
        CarbonFiberButton1.Enabled = False
        Dim Info As New Thread(AddressOf GrabInfo)
        ' Background, so a lookup still waiting on the network does not keep the process alive
        ' after the form closes.
        Info.IsBackground = True
        Info.Start()
    End Sub

    Sub GrabInfo()
        ' The controls belong to the UI thread: this worker reads and sets them only through Invoke.
        Dim Address As String = Nothing
        Invoke(Sub()
                   CarbonFiberButton1.Enabled = False
                   CarbonFiberTextBox1.Enabled = False
                   CarbonFiberTextBox2.Enabled = False
                   CarbonFiberTextBox2.Text = ""
                   ' Invoke waits for the UI thread, so Address is already set when the download
                   ' below starts.
                   Address = CarbonFiberTextBox1.Text
               End Sub)

        Try
            Using web As New WebClient
                ' An empty box adds nothing to the path. For example, a reply of
                ' success,"Spain",ES becomes success, Spain and ES on three lines.
                Dim Reply = web.DownloadString("http://ip-api.com/csv/" & Address).Replace(",", vbNewLine).Replace("""", "")
                ' Only a download that succeeded gets here; on a WebException the catch writes the
                ' message instead.
                Invoke(Sub() CarbonFiberTextBox2.Text = Reply)
            End Using
        Catch ex As WebException
            ' No network or an error status: the output box says so and the controls come back.
            Invoke(Sub() CarbonFiberTextBox2.Text = "No se pudo coger la info:" & vbNewLine & ex.Message)
        End Try

        'Done.
        Invoke(Sub()
                   ' Reached after either outcome of the Try, because only WebException is caught
                   ' above.
                   CarbonFiberButton1.Enabled = True
                   CarbonFiberTextBox1.Enabled = True
                   CarbonFiberTextBox2.Enabled = True
               End Sub)
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

    Private Sub CarbonFiberButton2_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton2.Click
        ' Reads the box on the UI thread and hands the joined address to the shell, which opens it
        ' in the default browser.
        System.Diagnostics.Process.Start("http://www.whatismyipaddress.com/ip/" & CarbonFiberTextBox1.Text)
    End Sub

    Private Sub CarbonFiberButton3_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton3.Click
            ' The OkCancel result of each box is not read, so both boxes always show, one after
            ' the other.
            MsgBox("Gracias por usar mi programa, recuerda que es un programa legal!", MsgBoxStyle.OkCancel, "Bienvenido!")
            MsgBox("Si usted esta usando mi programa para fines no educativos, no me hago ningun tipo de cargo sobre cualquier daño que se aplique", MsgBoxStyle.OkCancel, "RECUERDA!")
    End Sub

    Private Sub CarbonFiberButton4_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton4.Click
        MsgBox("Buenas! Bienvenido a el TOS de este programa, haga click en aceptar para ver todo el TOS", MsgBoxStyle.OkCancel, "Terminos de servicio")
        MsgBox("No estas permitido para publicar este programa en lugares publicos, No intente modificar el programa, de lo contrario, tendremos derecho en reportarlo, Este programa esta hecho con fines totalmente educativos y no esta creado para hacer el mal, porfavor, si decide usar este programa para fines no educativos, no tenemos nada que ver con cualquier inconveniente. Gracias por leer, ~ MiveDor", MsgBoxStyle.OkCancel, "TOS INFO")

    End Sub

    Private Sub CarbonFiberButton5_Click(sender As Object, e As EventArgs) Handles CarbonFiberButton5.Click
        MsgBox("Desea abrir las opciones avanzadaS?", MsgBoxStyle.OkCancel, "Opciones Avanzadas")

        MsgBox("Oops! A ocurrido un problema abriendo las opciones avanzadas, estamos en desarrolo!", MsgBoxStyle.OkOnly, "Opciones Avanzadas")
    End Sub

    Private Sub CarbonFiberTextBox2_TextChanged(sender As Object, e As EventArgs) Handles CarbonFiberTextBox2.TextChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://www.youtube.com/watch?v=dQw4w9WgXcQ")
    End Sub
End Class
