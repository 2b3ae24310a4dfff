' Declares what an entry form must offer: a T070DpcPlnTrxData from its entries, and an
' IUnchinParameter built from such data.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DpcPlnTrxHer
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Friend Interface IEntryForm
    Function GetFormData() As T070DpcPlnTrxData
    Function CreateUnchinParameter(ByVal data As T070DpcPlnTrxData) As IUnchinParameter
End Interface
