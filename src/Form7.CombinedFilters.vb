' Extends the Form7 partial class with filtered loading of the scheduler's resource list.
' FillResourcesByFilters reads the four combo boxes and sends each supported combination to one
' filler, passing SchedulerDataStorage1 and 7. Each filler here checks its filter strings, clears
' the storage's resources, awaits LoadAllData and then reads the allEquipment field. It adds one
' resource per matching item and shows any error in a message box.
Imports DevExpress.XtraScheduler

Partial Public Class Form7
    Inherits System.Windows.Forms.Form

#Region "Filter Resource"
    Friend Async Function FillResourcesLocationType(ByVal storage As SchedulerDataStorage, ByVal count As Integer, ByVal sType As String, ByVal sCK As String) As Task
        Try

            ' Returns before Clear, so a missing filter leaves the current resources untouched
            ' rather than emptying the scheduler.
            If String.IsNullOrEmpty(sType) Or String.IsNullOrEmpty(sCK) Then
                Return
            End If


            ' Clearing happens before the load, so if LoadAllData throws, the storage is left
            ' empty and only the message box appears.
            storage.Resources.Items.Clear()


            ' Call LoadAllData directly
            Await LoadAllData()

            ' If allEquipment is still Nothing after the load, nothing is added and the scheduler
            ' keeps an empty resource list.
            If allEquipment IsNot Nothing Then
                ' Filter EQ data based on location/type
                Dim filteredEquipment = allEquipment.Where(Function(eq) eq.RespondingOffice = sCK AndAlso eq.Type = sType)

                ' Populate scheduler with filtered data
                For Each eq In filteredEquipment
                    ' For example, serial "A12", brand "Acme" and model "X2" give "A12 Acme X2".
                    Dim resourceName As String = eq.SerialNumber & Space(1) & eq.Brand & Space(1) & eq.Model
                    ' The composed name serves as both the id and the caption, so two items with
                    ' the same serial, brand and model produce the same id.
                    storage.Resources.Items.Add(storage.CreateResource(resourceName, resourceName))
                Next
            End If

        Catch ex As Exception
            MessageBox.Show($"Error in FillResourcesLocationType: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Narrows the location/type filter further by requiring Brand to equal sBrand.
    ''' </summary>
    Friend Async Function FillResourcesLocationTypeBrand(ByVal storage As SchedulerDataStorage, ByVal count As Integer, ByVal sType As String, ByVal sCK As String, ByVal sBrand As String) As Task
        Try
            ' Validate input parameters
            If String.IsNullOrEmpty(sType) Or String.IsNullOrEmpty(sCK) Or String.IsNullOrEmpty(sBrand) Then
                ' All three strings are required; any empty one returns before the clear.
                Return
            End If

            ' Clear existing resources
            storage.Resources.Items.Clear()

            ' Call LoadAllData directly
            Await LoadAllData()

            If allEquipment IsNot Nothing Then
                ' Filter EQ data based on location/type/brand
                Dim filteredEquipment = allEquipment.Where(Function(eq) eq.RespondingOffice = sCK AndAlso eq.Type = sType AndAlso eq.Brand = sBrand)

                ' Populate scheduler with filtered data
                For Each eq In filteredEquipment
                    ' Built in the same way as the other fillers, so resource names stay the same
                    ' whatever filter produced them.
                    Dim resourceName As String = eq.SerialNumber & Space(1) & eq.Brand & Space(1) & eq.Model
                    storage.Resources.Items.Add(storage.CreateResource(resourceName, resourceName))
                Next
            End If

        Catch ex As Exception
            ' The error is handled here, so it never reaches the handler in
            ' FillResourcesByFilters.
            MessageBox.Show($"Error in FillResourcesLocationTypeBrand: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function


    ''' <summary>
    ''' Matches on Brand and Model only, ignoring office and type.
    ''' </summary>
    Friend Async Function FillResourcesBrandModel(ByVal storage As SchedulerDataStorage, ByVal count As Integer, ByVal sBrand As String, ByVal sModel As String) As Task
        Try

            ' An empty brand or model returns at once and keeps the existing resources.
            If String.IsNullOrEmpty(sBrand) Or String.IsNullOrEmpty(sModel) Then
                Return
            End If


            storage.Resources.Items.Clear()


            ' Call LoadAllData directly
            Await LoadAllData()

            If allEquipment IsNot Nothing Then
                ' Filter EQ data based on brand/model
                Dim filteredEquipment = allEquipment.Where(Function(eq) eq.Brand = sBrand AndAlso eq.Model = sModel)

                ' Populate scheduler with filtered data
                For Each eq In filteredEquipment
                    Dim resourceName As String = eq.SerialNumber & Space(1) & eq.Brand & Space(1) & eq.Model
                    storage.Resources.Items.Add(storage.CreateResource(resourceName, resourceName))
                Next
            End If

        Catch ex As Exception
            MessageBox.Show($"Error in FillResourcesBrandModel: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    ''' <summary>
    ''' Each branch tests all four boxes, so at most one can match. For example, type and location
    ''' filled with brand and model empty selects FillResourcesLocationType. Model alone, or type
    ''' with brand only, matches no branch and leaves the resources as they were.
    ''' </summary>
    Private Async Function FillResourcesByFilters() As Task
        Try
            ' ComboBox1 is passed as the type argument and ComboBox2 as the office argument
            ' further down, matching the sType and sCK parameter order.
            If ComboBox1.Text = "" And ComboBox2.Text = "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
                ' No filters selected - populate all
                Await FillResources1(SchedulerDataStorage1, 7)
            ElseIf ComboBox1.Text = "" And ComboBox2.Text = "" And ComboBox3.Text <> "" And ComboBox4.Text = "" Then
                ' Only brand filter selected
                Await FillResourcesBrand(SchedulerDataStorage1, 7, ComboBox3.Text)
            ElseIf ComboBox1.Text = "" And ComboBox2.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
                ' Only location filter selected
                Await FillResourcesLocation(SchedulerDataStorage1, 7, ComboBox2.Text)
            ElseIf ComboBox1.Text <> "" And ComboBox2.Text = "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
                ' Only type filter selected
                Await FillResourcesType(SchedulerDataStorage1, 7, ComboBox1.Text)
            ElseIf ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text = "" And ComboBox4.Text = "" Then
                ' Location and Type filters
                Await FillResourcesLocationType(SchedulerDataStorage1, 7, ComboBox1.Text, ComboBox2.Text)
            ElseIf ComboBox1.Text <> "" And ComboBox2.Text <> "" And ComboBox3.Text <> "" And ComboBox4.Text = "" Then
                ' Location, Type, and Brand filters
                Await FillResourcesLocationTypeBrand(SchedulerDataStorage1, 7, ComboBox1.Text, ComboBox2.Text, ComboBox3.Text)
            ElseIf ComboBox1.Text = "" And ComboBox2.Text = "" And ComboBox3.Text <> "" And ComboBox4.Text <> "" Then
                ' Brand and Model filters
                Await FillResourcesBrandModel(SchedulerDataStorage1, 7, ComboBox3.Text, ComboBox4.Text)
            End If

        Catch ex As Exception
            ' Catches exceptions from FillResources1, FillResourcesBrand, FillResourcesLocation
            ' and FillResourcesType. The three fillers in this file catch and show their own
            ' errors first.
            MessageBox.Show($"Error in FillResourcesByFilters: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

#End Region

End Class
