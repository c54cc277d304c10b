Imports System.IO
Imports Main_E_Portfolio

''' <summary>The library's typed dataset of alumni.</summary>
Public Class LibraryTests

    <Fact>
    Public Sub AlumniDatasetKeepsItsTypedRowsThroughXml()
        Dim data As New alumniDataset
        ' The thirteen arguments follow the column order, so swapping two would put a value in the
        ' wrong column.
        data.Alumni_Dataset.AddAlumni_DatasetRow("Ana", "Reyes", "B", "2001-05-06", "ana@example.com", "123456789", "ana.fb",
                                                 "2020", "Information Technology", "Rizal St", "Iloilo", "Panay", "Employed")
        Dim row = data.Alumni_Dataset.NewAlumni_DatasetRow()
        row.Firstname = "Ben"
        data.Alumni_Dataset.AddAlumni_DatasetRow(row)
        Dim xml As New StringWriter
        data.WriteXml(xml, XmlWriteMode.WriteSchema)

        Dim read As New alumniDataset
        read.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal(2, read.Alumni_Dataset.Count)
        Dim ana = read.Alumni_Dataset(0)
        Assert.Equal("Iloilo", ana._City_Town)
        Assert.Equal("123456789", ana._Cell_No_)
        Assert.Equal("Employed", ana.Employment)
        Dim ben = read.Alumni_Dataset(1)
        Assert.True(ben.IsEmploymentNull())
        ' A typed row's property throws StrongTypingException on a null value, so IsEmploymentNull
        ' is the way to test for one.
        Assert.Throws(Of StrongTypingException)(Function() ben.Employment)
    End Sub

End Class
