Imports Syncfusion.UI.Xaml.Charts
Imports Test.Test_XamlTypeInfo
Imports Windows.UI.Xaml.Markup
Imports Xunit

' Goes through the XAML type information as the XAML framework does. No Windows Runtime object can
' be made here, so the usage days, the view model and the plain chart types stand in for the page.
Public Class XamlTypeInfoProviderTests
    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts from an empty
    ''' provider and no type one test looks up is already cached for another.
    ''' </summary>
    Private ReadOnly _provider As New XamlTypeInfoProvider()

    <Fact>
    Public Sub UsageDayIsMadeByNameAndItsMembersWriteAndRead()
        ' App types are looked up by namespace plus type name, with Test as the namespace, the
        ' same string a XAML element name resolves to.
        Dim dayType As IXamlType = _provider.GetXamlTypeByName("Test.InternodeUsage")
        ' The instance is made through the type information rather than New, which is how the
        ' framework makes an element it meets in XAML.
        Dim day As Object = dayType.ActivateInstance()

        ' Values go in and come out as Object, so a Double literal is needed to match iTotal's
        ' type.
        dayType.GetMember("iTotal").SetValue(day, 5.35)
        dayType.GetMember("iDate").SetValue(day, New Date(2014, 2, 13))

        Assert.Equal(5.35, dayType.GetMember("iTotal").GetValue(day))
        Assert.Equal(New Date(2014, 2, 13), dayType.GetMember("iDate").GetValue(day))
    End Sub

    <Fact>
    Public Sub ViewModelTakesUsageDaysThroughAddToVector()
        Dim viewModelType As IXamlType = _provider.GetXamlTypeByName("Test.ColumnChartViewModel")
        Dim viewModel As ColumnChartViewModel = DirectCast(viewModelType.ActivateInstance(), ColumnChartViewModel)
        Dim days As IXamlMember = viewModelType.GetMember("InternodeUsage")
        Dim day As New InternodeUsage()

        Assert.True(days.Type.IsCollection)
        Assert.Equal("Test.InternodeUsage", days.Type.ItemType.FullName)
        ' Items are not set as a new collection: the existing one is read through the member, and
        ' AddToVector appends the day to it, as the framework does for child elements of a
        ' collection property.
        days.Type.AddToVector(days.GetValue(viewModel), day)

        ' Assert.Single fails unless exactly one item is there, and Assert.Same checks it is the
        ' very object added.
        Assert.Same(day, Assert.Single(viewModel.InternodeUsage))
    End Sub

    <Fact>
    Public Sub SeriesReachesItemsSourceThroughItsBaseTypes()
        Dim seriesType As IXamlType = _provider.GetXamlTypeByType(GetType(StackingColumnSeries))
        Dim itemsSource As IXamlMember = seriesType.GetMember("ItemsSource")
        Dim series As Object = seriesType.ActivateInstance()
        Dim days As New ColumnChartViewModel()

        itemsSource.SetValue(series, days.InternodeUsage)

        ' ItemsSource is declared two levels up on ChartSeriesBase, so the lookup must walk
        ' StackingColumnSeries, then ChartSeries, then ChartSeriesBase, and TargetType names the
        ' declaring type, not the one asked about.
        Assert.Equal("Syncfusion.UI.Xaml.Charts.ChartSeriesBase", itemsSource.TargetType.FullName)
        Assert.Same(days.InternodeUsage, itemsSource.GetValue(series))
    End Sub

    <Fact>
    Public Sub ChartTakesItsSeriesAsContentWithoutBeingMade()
        ' SfChart is never activated here; only its description is read.
        Dim chartType As IXamlType = _provider.GetXamlTypeByName("Syncfusion.UI.Xaml.Charts.SfChart")

        ' The content property lets series written as plain children of the chart in XAML go into
        ' Series.
        Assert.Equal("Series", chartType.ContentProperty.Name)
        Assert.True(chartType.ContentProperty.Type.IsCollection)
        Assert.Equal("Syncfusion.UI.Xaml.Charts.ChartSeries", chartType.ContentProperty.Type.ItemType.FullName)
        Assert.Equal("Syncfusion.UI.Xaml.Charts.ChartBase", chartType.BaseType.FullName)
        ' The members that MainPage.xaml sets on the chart and its series, asked for as the framework does.
        For Each axisName In {"PrimaryAxis", "SecondaryAxis"}
            Dim axis As IXamlMember = chartType.GetMember(axisName)
            ' The axes are declared on SfChart itself, so TargetType is SfChart and not its base
            ' ChartBase.
            Assert.Equal("Syncfusion.UI.Xaml.Charts.SfChart", axis.TargetType.FullName)
            Assert.Equal("Syncfusion.UI.Xaml.Charts.ChartAxis", axis.Type.FullName)
        Next
        Dim seriesType As IXamlType = _provider.GetXamlTypeByName("Syncfusion.UI.Xaml.Charts.StackingColumnSeries")
        ' The series, unlike the chart, can be activated here.
        Dim series As Object = seriesType.ActivateInstance()
        For Each pathName In {"XBindingPath", "YBindingPath"}
            Dim path As IXamlMember = seriesType.GetMember(pathName)
            ' Each path is set to its own member name, so a value written to the wrong member
            ' would show up as a mismatch.
            path.SetValue(series, pathName)
            Assert.Equal("Syncfusion.UI.Xaml.Charts.StackingColumnSeries", path.TargetType.FullName)
            Assert.Equal(pathName, CStr(path.GetValue(series)))
        Next
    End Sub

    <Fact>
    Public Sub AxisLabelFormatWritesAndReadsOnADateTimeAxis()
        Dim axisType As IXamlType = _provider.GetXamlTypeByName("Syncfusion.UI.Xaml.Charts.DateTimeAxis")
        Dim labelFormat As IXamlMember = axisType.GetMember("LabelFormat")
        Dim axis As Object = axisType.ActivateInstance()

        labelFormat.SetValue(axis, "dd/MM")

        Assert.Equal("dd/MM", CStr(labelFormat.GetValue(axis)))
        ' LabelFormat is found through DateTimeAxis but belongs to ChartAxis.
        Assert.Equal("Syncfusion.UI.Xaml.Charts.ChartAxis", labelFormat.TargetType.FullName)
        ' System types are named by their short name, so the expected text is "String" here and
        ' "Int32" below.
        Assert.Equal("String", labelFormat.Type.FullName)
        ' An enum value is written from its attribute text, in any case, as the framework parses it.
        Dim labelsPosition As IXamlMember = axisType.GetMember("LabelsPosition")
        ' The lower-case text must still become Inside, so CreateFromString has to match enum
        ' names without regard to case.
        labelsPosition.SetValue(axis, labelsPosition.Type.CreateFromString("inside"))
        Assert.Equal(AxisElementPosition.Inside, labelsPosition.GetValue(axis))
    End Sub

    <Fact>
    Public Sub ReadOnlyAndAttachableMembersSaySo()
        ' A long name is the declaring type's full name, a dot, then the member name.
        Dim dataCount As IXamlMember = _provider.GetMemberByLongName("Syncfusion.UI.Xaml.Charts.ChartSeriesBase.DataCount")
        Dim series As New StackingColumnSeries()

        Assert.True(dataCount.IsReadOnly)
        Assert.False(dataCount.IsAttachable)
        ' DataCount has only a getter, so writing it must throw instead of being ignored.
        Assert.Throws(Of InvalidOperationException)(Sub() dataCount.SetValue(series, 1))
        ' Row is attached on two owner types; each is looked up under its owner but targets any
        ' UIElement and holds an Int32.
        For Each longName In {"Syncfusion.UI.Xaml.Charts.RangeNavigatorPanel.Row", "Syncfusion.UI.Xaml.Charts.ChartBase.Row"}
            Dim row As IXamlMember = _provider.GetMemberByLongName(longName)
            Assert.True(row.IsAttachable)
            Assert.False(row.IsReadOnly)
            Assert.Equal("Windows.UI.Xaml.UIElement", row.TargetType.FullName)
            Assert.Equal("Int32", row.Type.FullName)
        Next
    End Sub

    <Fact>
    Public Sub MainPageIsAPageAndIsKeptForTheNextCall()
        Dim pageType As IXamlType = _provider.GetXamlTypeByType(GetType(MainPage))

        Assert.Equal("Test.MainPage", pageType.FullName)
        Assert.Equal("Windows.UI.Xaml.Controls.Page", pageType.BaseType.FullName)
        ' A second lookup, by name this time, must give the same object, so types are expected to
        ' be cached once made.
        Assert.Same(pageType, _provider.GetXamlTypeByName("Test.MainPage"))
        ' The base type made along with MainPage is cached as well.
        Assert.Same(pageType.BaseType, _provider.GetXamlTypeByName("Windows.UI.Xaml.Controls.Page"))
    End Sub

    <Fact>
    Public Sub UnknownOrEmptyNamesGiveNothing()
        ' Empty and Nothing names give Nothing rather than throwing.
        Assert.Null(_provider.GetXamlTypeByName(""))
        Assert.Null(_provider.GetXamlTypeByName(Nothing))
        Assert.Null(_provider.GetXamlTypeByName("Test.NoSuchType"))
        Assert.Null(_provider.GetXamlTypeByType(GetType(Uri)))
        Assert.Null(_provider.GetMemberByLongName(""))
        Assert.Null(_provider.GetMemberByLongName("Test.InternodeUsage.NoSuchMember"))
        ' A known type asked for a member it lacks also gives Nothing.
        Assert.Null(_provider.GetXamlTypeByName("Test.InternodeUsage").GetMember("NoSuchMember"))
    End Sub
End Class
