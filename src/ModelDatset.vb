' Loads eight typed tables of this dataset from their table adapters, one adapter per table, in a
' fixed order. GetModelDataset and FillModelDataset run the same steps on the current instance.
' The first hands back that same object and the second returns nothing, so the caller reads the
' loaded data through this instance either way.
Imports TALMEBEX.Services.FoodManagement.Datasets.ModelDatsetTableAdapters

Partial Public Class ModelDatset
    Inherits DataSet

    'Load a populated Model Rx Dataset.
    Public Function GetModelDataset() As DataSet
        ' Each adapter is created fresh for this call. The table passed to it belongs to this
        ' dataset, so the results land in Me rather than in a new object.
        Dim modelRxAdapter As ModelRxTableAdapter = New ModelRxTableAdapter
        modelRxAdapter.GetModelRxs(Me.ModelRx)

        Dim modelProductAdapter As ModProdContainerTableAdapter = New ModProdContainerTableAdapter
        modelProductAdapter.GetModProdContainers(Me.ModProdContainer)

        Dim modelParticipantAdapter As ModRXPartProfileTableAdapter = New ModRXPartProfileTableAdapter
        modelParticipantAdapter.GetModPartProfiles(Me.ModRXPartProfile)

        Dim participantAdapter As ParticipantProfileTableAdapter = New ParticipantProfileTableAdapter
        participantAdapter.GetParticipantProfiles(Me.ParticipantProfile)

        Dim prodPackageAdapter As ProdContainerModelTableAdapter = New ProdContainerModelTableAdapter
        prodPackageAdapter.GetProdContainers(Me.ProdContainerModel)

        Dim fiRebateAdapter As FIRebateRateModelTableAdapter = New FIRebateRateModelTableAdapter
        fiRebateAdapter.GetFIRebateRateData(Me.FIRebateRateModel)

        Dim detailProductAdapter As DetailProductModelTableAdapter = New DetailProductModelTableAdapter
        detailProductAdapter.GetDetailProductData(Me.DetailProductModel)

        Dim upcRebateAdapter As UPCRebateRateModelTableAdapter = New UPCRebateRateModelTableAdapter
        upcRebateAdapter.GetUPCRebateRateData(Me.UPCRebateRateModel)

        ' Returns this same instance, typed as the base DataSet, so a caller must cast back to
        ' ModelDatset to reach typed tables such as ModelRx.
        Return Me
    End Function

    'Load a populated Model Rx Dataset.
    Public Sub FillModelDataset()

        ' These are the same eight steps, in the same order, as GetModelDataset, so a change to
        ' one list should be made to the other to keep them matching.
        Dim modelRxAdapter As ModelRxTableAdapter = New ModelRxTableAdapter
        modelRxAdapter.GetModelRxs(Me.ModelRx)

        Dim modelProductAdapter As ModProdContainerTableAdapter = New ModProdContainerTableAdapter
        modelProductAdapter.GetModProdContainers(Me.ModProdContainer)

        Dim modelParticipantAdapter As ModRXPartProfileTableAdapter = New ModRXPartProfileTableAdapter
        modelParticipantAdapter.GetModPartProfiles(Me.ModRXPartProfile)

        Dim participantAdapter As ParticipantProfileTableAdapter = New ParticipantProfileTableAdapter
        participantAdapter.GetParticipantProfiles(Me.ParticipantProfile)

        Dim prodPackageAdapter As ProdContainerModelTableAdapter = New ProdContainerModelTableAdapter
        prodPackageAdapter.GetProdContainers(Me.ProdContainerModel)

        Dim fiRebateAdapter As FIRebateRateModelTableAdapter = New FIRebateRateModelTableAdapter
        fiRebateAdapter.GetFIRebateRateData(Me.FIRebateRateModel)

        Dim detailProductAdapter As DetailProductModelTableAdapter = New DetailProductModelTableAdapter
        detailProductAdapter.GetDetailProductData(Me.DetailProductModel)

        Dim upcRebateAdapter As UPCRebateRateModelTableAdapter = New UPCRebateRateModelTableAdapter
        upcRebateAdapter.GetUPCRebateRateData(Me.UPCRebateRateModel)

    End Sub

End Class
