''' <summary>
''' Runs the eBay search screen end to end against the local sites server. Each test builds the
''' form, fills its keyword box, clicks its buttons and reads the result tree, plus the message box
''' that ends a search. The constructor copies a fresh Database1.mdb beside the running host and
''' Dispose deletes it, so every test starts from the same database. Posts come from posts.txt,
''' three per page, so the counts asserted depend on that file.
''' </summary>
Public Class EbayTests
    Implements IDisposable

    ''' <summary>
    ''' The screen opens Database1.mdb beside the running program, which under the test runner is its host.
    ''' </summary>
    Private ReadOnly database As String = Path.Combine(Application.StartupPath, "Database1.mdb")

    Public Sub New()
        ' Overwrite is True so a copy left by a test that crashed before Dispose does not make
        ' this constructor throw.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database1.mdb"), database, True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(database)
    End Sub

    Private Shared Function Search(ByVal f As eBay, ByVal keywords As String) As String
        UseSites()
        Find(Of TextBox)(f, "txtKeyword").Text = keywords
        ' The search ends by showing a modal message box. CloseDialogOf closes it from a timer so
        ' PerformClick can return, and MessageOf then reads its text.
        Return MessageOf(CloseDialogOf(AddressOf Find(Of Button)(f, "btnSearch").PerformClick))
    End Function

    Private Shared Function SearchGuitarAndCamera(ByVal f As eBay) As String
        ' Two keywords, one per line, as the box's prompt text asks.
        Return Search(f, "guitar" & vbCrLf & "camera")
    End Function

    Private Shared Function PostIds(ByVal nodes As IEnumerable) As String()
        Return nodes.Cast(Of TreeNode).Select(Function(n) n.Tag.ToString.Replace("http://wantitnow.ebay.com/post/", "")).ToArray()
    End Function

    <Fact>
    Public Sub SearchFollowsEveryPageOfEachKeyword()
        Using f As New eBay
            f.Show()
            ' At three posts a page, two keywords with one page each give at most 6 posts, so 7
            ' proves the Next link was followed for at least one keyword.
            Assert.Equal("Finished Searching. Found 7 Want it now requests", SearchGuitarAndCamera(f))
            Dim nodes = Find(Of TreeView)(f, "trvResults").Nodes.Cast(Of TreeNode).ToArray()
            Assert.Equal({"1001", "1002", "1003", "1004", "1005", "1006", "1007"}, PostIds(nodes))
            Assert.Equal("Wanted: vintage electric guitar", nodes(0).Text)
            Assert.Equal("Film camera for a student project", nodes(6).Text)
            ' Every node added by a search starts checked.
            Assert.All(nodes, Sub(n) Assert.True(n.Checked))
            ' The & must be encoded in the query; sent raw, the server would read satitle as R
            ' alone.
            Assert.Equal("Finished Searching. Found 1 Want it now requests", Search(f, "R&B"))
            Assert.Equal("1011", PostIds(Find(Of TreeView)(f, "trvResults").Nodes).Last())
            Assert.Equal("Finished Searching. Found 0 Want it now requests", Search(f, "violin"))
        End Using
    End Sub

    <Fact>
    Public Sub SearchWithoutKeywordIsRefused()
        Using f As New eBay
            f.Show()
            ' Both blank input and the box's own prompt text count as no keyword.
            For Each keyword In {"  ", "You may enter multiple keywords one per line"}
                Find(Of TextBox)(f, "txtKeyword").Text = keyword
                Dim box = CloseDialogOf(AddressOf Find(Of Button)(f, "btnSearch").PerformClick)
                Assert.Equal("No Keyword", box.Text)
            Next
            Assert.Empty(Find(Of TreeView)(f, "trvResults").Nodes)
        End Using
    End Sub

    <Fact>
    Public Sub SelectAllAndDeleteRemoveJustTheCheckedResults()
        Using f As New eBay
            f.Show()
            SearchGuitarAndCamera(f)
            Dim tree = Find(Of TreeView)(f, "trvResults")
            Dim selectAll = Find(Of CheckBox)(f, "chkSelectAll")
            ' Checking then unchecking Select All must clear every node, including those a search
            ' added already checked.
            selectAll.Checked = True
            selectAll.Checked = False
            Assert.All(tree.Nodes.Cast(Of TreeNode), Sub(n) Assert.False(n.Checked))
            tree.Nodes(1).Checked = True
            tree.Nodes(2).Checked = True
            tree.Nodes(6).Checked = True
            Find(Of Button)(f, "btnRemove").PerformClick()
            ' Nodes 1, 2 and 6 (posts 1002, 1003, 1007) go; the unchecked ones stay in their
            ' order.
            Assert.Equal({"1001", "1004", "1005", "1006"}, PostIds(tree.Nodes))
        End Using
    End Sub

    <Fact>
    Public Sub OpenHandsTheSelectedAddressToIexplore()
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        Dim script = Path.Combine(folder, "iexplore")
        ' A shell script named iexplore records the arguments it receives in a file named opened,
        ' so the test can see what address the screen passed.
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & folder & "/opened""" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first with the Unix : separator makes this script win over any other
        ' iexplore on the PATH, so the test runs only on a Unix-like system.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & oldPath)
        Try
            Using f As New eBay
                f.Show()
                SearchGuitarAndCamera(f)
                Dim tree = Find(Of TreeView)(f, "trvResults")
                ' The fourth result, post 1004.
                tree.SelectedNode = tree.Nodes(3)
                Find(Of Button)(f, "btnBrowser").PerformClick()
                Dim opened = Path.Combine(folder, "opened")
                Dim waited = Stopwatch.StartNew()
                ' The script runs in its own process, so the test polls up to 10 seconds for the
                ' file, then waits 100 ms more for the write to finish.
                While Not File.Exists(opened) AndAlso waited.ElapsedMilliseconds < 10000
                    Threading.Thread.Sleep(50)
                End While
                Threading.Thread.Sleep(100)
                Assert.Equal("http://wantitnow.ebay.com/post/1004", File.ReadAllText(opened).Trim())
            End Using
        Finally
            ' PATH is restored even when an assertion fails, so later tests never find the script.
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub
End Class
