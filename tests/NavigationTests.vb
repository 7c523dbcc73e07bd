Imports RechnenmitZundV_neu

Public Class NavigationTests

    <Fact>
    Public Sub MehrOpensEachNextPageAndZurueckBringsBackPage1()
        ' Goes through the project's default form instances, so each page reached by a click is
        ' the same object the next step reads.
        Dim forms = RechnenmitZundV_neu.My.MyProject.Forms
        Dim page1 = forms.Zahlen0
        page1.Visible = True
        ' Clicking Label22 on the first page must dispose it and show Zahlen01; the later pages
        ' advance through Label22, Label1 or Label4, as the asserts show.
        Pages.Click(page1.Label22)
        Assert.True(page1.IsDisposed)
        Assert.True(forms.Zahlen01.Visible)
        Pages.Click(forms.Zahlen01.Label22)
        Assert.True(forms.Zahlen02.Visible)
        Pages.Click(forms.Zahlen02.Label1)
        Assert.True(forms.Zahlen03.Visible)
        Pages.Click(forms.Zahlen03.Label1)
        Assert.True(forms.Zahlen04.Visible)
        Pages.Click(forms.Zahlen04.Label4)
        Assert.True(forms.Zahlen05.Visible)
        Pages.Click(forms.Zahlen05.Label4)
        Assert.True(forms.Zahlen06.Visible)
        Pages.Click(forms.Zahlen06.Label4)
        Assert.True(forms.Zahlen07.Visible)
        ' The last page is kept in a local, because reading a default form after its disposal
        ' makes a new instance.
        Dim page8 = forms.Zahlen07
        Pages.Click(page8.Label3)
        Assert.True(page8.IsDisposed)
        Assert.True(forms.Zahlen0.Visible)
        ' Closes the restored first page so that no form stays open for later tests.
        forms.Zahlen0.Close()
    End Sub

End Class
