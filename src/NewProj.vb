' Builds texture-pack project folders under Projects in the startup folder, either from the
' bundled base pack or from a user-chosen zip. CreateNew checks the name, clears a scratch folder,
' lays out the fixed folder tree and unpacks the base pack into the scratch folder. Resize then
' writes each listed image, shrunk by the size divisor, into the project. ImportProj unpacks a zip
' straight into the project and derives the divisor from terrain.png. Both routes store the
' divisor in TexturePackSize.txt, and zipdir is shared state that Resize reads from.
Imports Ionic.Zip
Imports System.IO
Public Class NewProj

    Dim ZipToUnpack As String
    Dim TargetDir As String
    ''' <summary>
    ''' Scratch folder for the unpacked base pack; CreateNew may append a number to it, and Resize
    ''' reads images from its current value.
    ''' </summary>
    Dim zipdir As String = Application.StartupPath & "\core\temporary"

    Function CreateNew(ByVal Name As String, ByVal Size As Integer) As Boolean
        If Not IsWithin(Application.StartupPath & "\Projects", Application.StartupPath & "\Projects\" & Name) Then
            Throw New ArgumentException("The project name is not valid.", "Name")
        End If
        ZipToUnpack = Application.StartupPath & "\core\BasicTXTpack.zip"

        ' If the old scratch folder can't be deleted, a numbered name is used instead; with
        ' Temporarynumber at 0 it becomes temporary1, and because the field keeps the change, a
        ' second failure gives temporary12.
        Try
            If IO.Directory.Exists(zipdir) Then
                IO.Directory.Delete(zipdir, True)
            End If
        Catch ex As Exception
            Loaded.Temporarynumber += 1
            zipdir = zipdir & Loaded.Temporarynumber
        End Try

        TargetDir = Application.StartupPath & "\Projects\" & Name

        IO.Directory.CreateDirectory(zipdir)
        If Not IO.Directory.Exists(Application.StartupPath & "\Projects\" & Name) Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\Projects\" & Name)
            CreatingDir(TargetDir)

            ' The pack goes into the scratch folder, not the project; images reach the project
            ' only through Resize, which runs after LoadProj.CurrentProj.
            Using zip As ZipFile = ZipFile.Read(ZipToUnpack)
                Dim e As ZipEntry
                For Each e In zip
                    e.Extract(zipdir, ExtractExistingFileAction.OverwriteSilently)
                Next
            End Using
            Dim Loader As New LoadProj
            Loader.CurrentProj(Name, Size)
            CreateNew = True
        ElseIf MessageBox.Show("This project name already exists! Would you like to overwrite it?", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then


            ' Overwriting removes the whole old project first, including files the pack never
            ' produced.
            IO.Directory.Delete(Application.StartupPath & "\Projects\" & Name, True)
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\Projects\" & Name)
            CreatingDir(TargetDir)
            Using zip As ZipFile = ZipFile.Read(ZipToUnpack)
                Dim e As ZipEntry
                For Each e In zip
                    e.Extract(zipdir, ExtractExistingFileAction.OverwriteSilently)
                Next
            End Using
            Dim Loader As New LoadProj
            Loader.CurrentProj(Name, Size)
            CreateNew = True
        Else
            CreateNew = False
        End If
        If CreateNew Then
            Resize(Size, TargetDir)
        End If
        ' Closes on both the created and the declined path, after Resize has finished updating
        ' this form's label and progress bar.
        CreatingNew.Close()
        Return CreateNew
    End Function

    ''' <summary>
    ''' The ZipToUnpack parameter hides the field of the same name, so an import leaves the
    ''' base-pack path unchanged.
    ''' </summary>
    Function ImportProj(ByVal ZipToUnpack As String, ByVal ProjName As String)
        If Not IsWithin(Application.StartupPath & "\Projects", Application.StartupPath & "\Projects\" & ProjName) Then
            Throw New ArgumentException("The project name is not valid.", "ProjName")
        End If
        If IO.Directory.Exists(zipdir) Then
            IO.Directory.Delete(zipdir, True)
        End If
        Using zip As ZipFile = ZipFile.Read(ZipToUnpack)
            Dim e As ZipEntry

            For Each e In zip
                ' Entries whose names resolve outside the project folder, for instance through
                ' "..", are skipped; the rest overwrite same-named files.
                If Not IsWithin(Application.StartupPath & "\Projects\" & ProjName, Path.Combine(Application.StartupPath & "\Projects\" & ProjName, e.FileName)) Then
                    Continue For
                End If
                e.Extract(Application.StartupPath & "\Projects\" & ProjName, ExtractExistingFileAction.OverwriteSilently)


            Next
        End Using
        ' Reached when the extraction above made no project folder, as with an archive that has no
        ' entries; the project then gets only the empty folder tree.
        If Not IO.Directory.Exists(Application.StartupPath & "\Projects\" & ProjName) Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\Projects\" & ProjName)
            CreatingDir(Application.StartupPath & "\Projects\" & ProjName)
            Using zip As ZipFile = Ionic.Zip.ZipFile.Read(ZipToUnpack)
                Dim e As ZipEntry
                For Each e In zip
                    If Not IsWithin(zipdir, Path.Combine(zipdir, e.FileName)) Then
                        Continue For
                    End If
                    e.Extract(zipdir, ExtractExistingFileAction.OverwriteSilently)
                Next
            End Using
        End If

        ' The stored divisor is chosen so that width times divisor is 4096, e.g. a 1024-pixel
        ' terrain.png stores 4; any other width writes no TexturePackSize.txt, and a missing
        ' terrain.png makes Image.FromFile throw.
        Using img As Image = Image.FromFile(Path.GetFullPath(Application.StartupPath & "\Projects\" & ProjName & "\terrain.png"))
            Select Case img.Width
                Case 256
                    System.IO.File.WriteAllText(Application.StartupPath & "\Projects\" & ProjName & "\TexturePackSize.txt", 16)
                Case 512
                    System.IO.File.WriteAllText(Application.StartupPath & "\Projects\" & ProjName & "\TexturePackSize.txt", 8)
                Case 1024
                    System.IO.File.WriteAllText(Application.StartupPath & "\Projects\" & ProjName & "\TexturePackSize.txt", 4)
                Case 2048
                    System.IO.File.WriteAllText(Application.StartupPath & "\Projects\" & ProjName & "\TexturePackSize.txt", 2)
                Case 4096
                    System.IO.File.WriteAllText(Application.StartupPath & "\Projects\" & ProjName & "\TexturePackSize.txt", 1)
            End Select
        End Using
        Return "lol"
    End Function
    Public Function Resize(ByVal Size As Integer, ByVal Dir As String)

        Dim ImageLocation As String
        Dim resizedImage As Image
        ' Each line names one image without extension, relative to both the scratch folder and
        ' Dir; a line with no matching png in the scratch folder makes Image.FromFile throw.
        Dim CompList() As String = System.IO.File.ReadAllLines(Application.StartupPath & "\core\txtcomplist.txt")
        For Each line As String In CompList
            ImageLocation = Dir & "\" & line & ".png"
            resizedImage = resizeImage(Image.FromFile(Path.GetFullPath(zipdir & "\" & line & ".png")), Size)
            CreatingNew.Label2.Text = ImageLocation
            ' Value is an Integer, so the sum is rounded back, e.g. 3 + 1.4 becomes 4, and each
            ' image advances the bar by one.
            CreatingNew.ProgressBar1.Value += 1.4
            CreatingNew.Refresh()
            ' A failed save stops the creation with its error.
            Try
                resizedImage.Save(Path.GetFullPath(ImageLocation), System.Drawing.Imaging.ImageFormat.Png)
            Finally
                resizedImage.Dispose()
            End Try
        Next

        System.IO.File.WriteAllText(Dir & "\TexturePackSize.txt", Size)

        Return "lol"
    End Function

    Private Function IsWithin(ByVal baseDir As String, ByVal target As String) As Boolean
        ' GetFullPath resolves ".." first. Appending the separator stops "Projects2" from matching
        ' "Projects", and baseDir itself from passing, so an empty name can't make Projects the
        ' project. Case is ignored, as in Windows paths.
        Dim root As String = Path.GetFullPath(baseDir).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)
        Dim full As String = Path.GetFullPath(target).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)
        Return full.StartsWith(root & Path.DirectorySeparatorChar, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Function resizeImage(ByVal imgToResize As Image, ByVal size As Integer) As Image
        Dim width As Integer = imgToResize.Width
        Dim height As Integer = imgToResize.Height

        ' Size divides both sides, so 256 by 256 at Size 16 becomes 16 by 16; CInt rounds halves
        ' to even, and Size 0 yields an infinite quotient that CInt rejects with an
        ' OverflowException.
        Dim destWidth As Integer = CInt(width / size)
        Dim destHeight As Integer = CInt(height / size)

        Dim b As New Bitmap(destWidth, destHeight)
        Dim g As Graphics = Graphics.FromImage(b)
        ' Nearest-neighbour sampling keeps each kept pixel a hard-edged block instead of blending
        ' it with its neighbours.
        g.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
        g.DrawImage(imgToResize, 0, 0, destWidth, destHeight)

        g.Dispose()

        Return b

    End Function

    ''' <summary>
    ''' CreateDirectory makes missing parents and ignores existing folders, so call order and repeat
    ''' runs don't matter; the tree must exist before Resize saves, since saving creates no folders.
    ''' </summary>
    Function CreatingDir(ByVal Location As String)

        System.IO.Directory.CreateDirectory(Location & ("\achievement"))
        System.IO.Directory.CreateDirectory(Location & ("\armor"))
        System.IO.Directory.CreateDirectory(Location & ("\mob"))
        System.IO.Directory.CreateDirectory(Location & ("\art"))
        System.IO.Directory.CreateDirectory(Location & ("\environment"))
        System.IO.Directory.CreateDirectory(Location & ("\gui"))
        System.IO.Directory.CreateDirectory(Location & ("\item"))
        System.IO.Directory.CreateDirectory(Location & ("\misc"))
        System.IO.Directory.CreateDirectory(Location & ("\terrain"))
        System.IO.Directory.CreateDirectory(Location & ("\mob\villager"))
        System.IO.Directory.CreateDirectory(Location & ("\mob\enderdragon"))

        Return "lol"
    End Function

    Function ImportFiles(ByVal Location As String, ByVal NewLocation As String)
        ' File.Move throws if NewLocation already exists.
        File.Move(Location, NewLocation)
        Return "lol"
    End Function

End Class
