''' <summary>
''' The two typed datasets share their members, so each test runs on both, late bound.
''' </summary>
Public Class DataSetTests

    ''' <summary>
    ''' Each test creates one of the two datasets from its type and works on it late bound. The
    ''' first test adds rows to four tables and records the alarm table's row-changed events through
    ''' Record. It then writes the data and schema as XML, reads it into a new instance and compares
    ''' the values. The second test reads a name that was never set.
    ''' </summary>
    Private ReadOnly changes As New List(Of Object)

    Public Sub Record(ByVal sender As Object, ByVal e As EventArgs)
        changes.Add(e)
    End Sub

    <Theory, InlineData(GetType(Database1DataSet1)), InlineData(GetType(Database1DataSet2))>
    Public Sub TypedRowsReadBackAndSurviveAnXmlCopy(ByVal dataSetType As Type)
        Dim data As Object = Activator.CreateInstance(dataSetType)
        Dim alarms As Object = data.TableAlarmRec
        Dim changed As Reflection.EventInfo = alarms.GetType().GetEvent("TableAlarmRecRowChanged")
        ' The event is found by reflection because the table type is known only at run time, and
        ' CreateDelegate fits Record to whatever handler type the event declares.
        changed.AddEventHandler(alarms, [Delegate].CreateDelegate(changed.EventHandlerType, Me, GetType(DataSetTests).GetMethod(NameOf(Record))))

        Dim alarm As Object = alarms.AddTableAlarmRecRow(CShort(3), "Boiler", New Date(2024, 3, 5), New TimeSpan(1, 2, 3))
        Assert.Same(alarm, changes.Single().Row)
        Assert.Equal(DataRowAction.Add, changes.Single().Action)
        ' FindByID on the row's own ID returns the same row, so ID is the table's key.
        Assert.Same(alarm, alarms.FindByID(alarm("ID")))
        Dim names As Object = data.TablePointName.NewTablePointNameRow()
        names.P20_Name = "Stack"
        data.TablePointName.AddTablePointNameRow(names)
        ' Of the 22 values, the tenth is True and the last is 8; the read-back finds these in
        ' Addr10_E_D and PointColumms.
        data.TablePointSetting.AddTablePointSettingRow(True, False, False, False, False, False, False, False, False, True,
                                                       16, 0, 0, 0, 0, 0, 0, 0, 0, 4, 10, 8)
        Dim ids As Object = data.TablePointID.NewTablePointIDRow()
        ids("P4_ID") = CShort(4)
        data.TablePointID.Rows.Add(ids)

        Dim xml As New IO.StringWriter
        data.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim copy As Object = Activator.CreateInstance(dataSetType)
        copy.ReadXml(New IO.StringReader(xml.ToString()))
        Assert.Equal(5, copy.Tables.Count)
        Assert.Equal("Boiler", copy.TableAlarmRec.FindByID(alarm("ID"))("Point"))
        Assert.Equal(New TimeSpan(1, 2, 3), copy.TableAlarmRec(0)("Time"))
        Assert.Equal("Stack", copy.TablePointName(0).P20_Name)
        Assert.Equal(True, copy.TablePointSetting(0)("Addr10_E_D"))
        Assert.Equal(8, copy.TablePointSetting(0)("PointColumms"))
        Assert.Equal(CShort(4), copy.TablePointID.Rows(0)("P4_ID"))
    End Sub

    <Theory, InlineData(GetType(Database1DataSet1)), InlineData(GetType(Database1DataSet2))>
    Public Sub AnUnsetPointNameThrowsStrongTypingException(ByVal dataSetType As Type)
        Dim data As Object = Activator.CreateInstance(dataSetType)
        Dim names As Object = data.TablePointName.NewTablePointNameRow()
        data.TablePointName.AddTablePointNameRow(names)
        ' The row was added without setting P20_Name, so the column holds DBNull and the typed
        ' property throws instead of giving Nothing.
        Assert.Throws(Of StrongTypingException)(Sub() names.P20_Name.ToString())
    End Sub

End Class
