''' <summary>
''' Each ButtonN handler fills PictureBoxN. The pairing lives only in the Handles clauses and the
''' control names, so all twelve must be kept in step.
''' </summary>
Public Class Form1

''' <summary>
''' Clicks arrive on the UI thread, and ShowDialog blocks here until the dialog closes. Both the
''' success and failure paths touch only PictureBox1, so the other eleven slots are never changed by
''' this handler.
''' </summary>
Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' One dialog serves all twelve slots, so it reopens on the last chosen file name. Cancel
        ' leaves the current picture unchanged.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' FromFile keeps the file open while the image is shown, and the replaced image is
            ' disposed. A file that is not a valid image makes it throw OutOfMemoryException: the
            ' user is told, and the current picture stays.
            Try
                ' Take the reference before the assignment, because after it the box no longer
                ' holds the outgoing image and nothing else would reach it to dispose it.
                Dim old = PictureBox1.Image
                ' If this call throws, the assignment never happens, so the box and the old
                ' reference stay exactly as they were.
                PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
                ' Dispose runs only after the new image is in place, so the box is never left
                ' pointing at a released image. Disposing the outgoing image also frees the file
                ' it was loaded from.
                old.Dispose()
            Catch ex As OutOfMemoryException
                ' Only OutOfMemoryException is caught. Any other exception from FromFile, such as
                ' one for a file that vanished after it was chosen, leaves this method unhandled.
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If
End Sub


    ''' <summary>
    ''' Same steps as Button1_Click, aimed at PictureBox2. A change to this load-then-dispose
    ''' sequence has to be copied by hand into all twelve handlers.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim old = PictureBox2.Image
                PictureBox2.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ' As in every slot, the capture, assignment and dispose must stay in this order,
                ' for the reasons given in Button1_Click.
                Dim old = PictureBox3.Image
                PictureBox3.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim old = PictureBox4.Image
                ' The shared dialog's FileName is read twice on success and once on failure. It
                ' still holds the choice just made, because nothing else runs between ShowDialog
                ' returning and these reads.
                PictureBox4.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' From slot 5 on, the picture boxes keep the default size mode, so a loaded image is
            ' drawn at full size and clipped. Slots 1 to 4 stretch it instead.
            Try
                Dim old = PictureBox5.Image
                ' Size mode affects only how PictureBox5 draws the image, not the Image object it
                ' holds, so loading and disposal are identical to the stretched slots.
                PictureBox5.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim old = PictureBox6.Image
                PictureBox6.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim old = PictureBox7.Image
                ' Picking the same file for two slots opens it twice, giving each box its own
                ' Image object, so disposing one never affects the other.
                PictureBox7.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If

    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim old = PictureBox8.Image
                PictureBox8.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If

    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim old = PictureBox9.Image
                ' The message names the full path from the dialog, so the user can tell which
                ' choice failed even after switching between slots.
                PictureBox9.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If

    End Sub

    Private Sub Button10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim old = PictureBox10.Image
                PictureBox10.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If

    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim old = PictureBox11.Image
                ' Identical to the other handlers apart from the target box. Only the Handles
                ' clause ties it to Button11.
                PictureBox11.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' This is the last of the twelve pairs. Nothing loops over the controls, so another slot needs
    ''' its own button, picture box and handler with a matching Handles clause.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim old = PictureBox12.Image
                PictureBox12.Image = Image.FromFile(OpenFileDialog1.FileName)
                old.Dispose()
            Catch ex As OutOfMemoryException
                ' After this message the slot keeps its previous picture, and the next click on
                ' any button reopens the dialog on this rejected file name.
                MessageBox.Show(OpenFileDialog1.FileName & " is not a picture.")
            End Try
        End If
    End Sub

End Class
