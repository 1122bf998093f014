' Declares designer-region fields on the form that inherits PESLib.Player.FormExtended: a run of
' System.Data.DataColumn objects and one System.Data.DataTable, Table_Teams_2013. All are Friend,
' so code anywhere in the same assembly can reach them, and WithEvents, so handlers declared with
' Handles clauses can bind to their events.
Partial Public Class Main_2013_Form

    Inherits PESLib.Player.FormExtended

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Each of these fields is Nothing until something assigns it. Because the field is WithEvents,
    ''' assigning a different column detaches any Handles-bound handlers from the old object and
    ''' attaches them to the new one. Renaming a field breaks every Handles clause and reference
    ''' that uses its name.
    ''' </summary>
    Friend WithEvents DataColumn4381 As System.Data.DataColumn
    Friend WithEvents DataColumn4382 As System.Data.DataColumn
    Friend WithEvents DataColumn4383 As System.Data.DataColumn
    Friend WithEvents DataColumn4384 As System.Data.DataColumn
    Friend WithEvents DataColumn4385 As System.Data.DataColumn
    Friend WithEvents DataColumn4386 As System.Data.DataColumn
    Friend WithEvents DataColumn4387 As System.Data.DataColumn
    Friend WithEvents DataColumn4388 As System.Data.DataColumn
    Friend WithEvents DataColumn4389 As System.Data.DataColumn
    Friend WithEvents DataColumn4390 As System.Data.DataColumn
    Friend WithEvents DataColumn4391 As System.Data.DataColumn
    Friend WithEvents DataColumn4392 As System.Data.DataColumn
    Friend WithEvents DataColumn4393 As System.Data.DataColumn
    Friend WithEvents DataColumn4394 As System.Data.DataColumn
    Friend WithEvents DataColumn4395 As System.Data.DataColumn
    Friend WithEvents DataColumn4396 As System.Data.DataColumn
    Friend WithEvents DataColumn4397 As System.Data.DataColumn
    Friend WithEvents DataColumn4398 As System.Data.DataColumn
    Friend WithEvents DataColumn4399 As System.Data.DataColumn
    Friend WithEvents DataColumn4400 As System.Data.DataColumn
    Friend WithEvents DataColumn4401 As System.Data.DataColumn
    Friend WithEvents DataColumn4402 As System.Data.DataColumn
    Friend WithEvents DataColumn4403 As System.Data.DataColumn
    Friend WithEvents DataColumn4404 As System.Data.DataColumn
    Friend WithEvents DataColumn4405 As System.Data.DataColumn
    Friend WithEvents DataColumn4406 As System.Data.DataColumn
    Friend WithEvents DataColumn4407 As System.Data.DataColumn
    Friend WithEvents DataColumn4408 As System.Data.DataColumn
    Friend WithEvents DataColumn4409 As System.Data.DataColumn
    Friend WithEvents DataColumn4410 As System.Data.DataColumn
    Friend WithEvents DataColumn4411 As System.Data.DataColumn
    Friend WithEvents DataColumn4412 As System.Data.DataColumn
    Friend WithEvents DataColumn4413 As System.Data.DataColumn
    Friend WithEvents DataColumn4414 As System.Data.DataColumn
    Friend WithEvents DataColumn4415 As System.Data.DataColumn
    Friend WithEvents DataColumn4416 As System.Data.DataColumn
    Friend WithEvents DataColumn4417 As System.Data.DataColumn
    Friend WithEvents DataColumn4418 As System.Data.DataColumn
    Friend WithEvents DataColumn4419 As System.Data.DataColumn
    Friend WithEvents DataColumn4420 As System.Data.DataColumn
    Friend WithEvents DataColumn4421 As System.Data.DataColumn
    Friend WithEvents DataColumn4422 As System.Data.DataColumn
    Friend WithEvents DataColumn4423 As System.Data.DataColumn
    Friend WithEvents DataColumn4424 As System.Data.DataColumn
    Friend WithEvents DataColumn4425 As System.Data.DataColumn
    Friend WithEvents DataColumn4426 As System.Data.DataColumn
    Friend WithEvents DataColumn4427 As System.Data.DataColumn
    Friend WithEvents DataColumn4428 As System.Data.DataColumn
    Friend WithEvents DataColumn4429 As System.Data.DataColumn
    Friend WithEvents DataColumn4430 As System.Data.DataColumn
    Friend WithEvents DataColumn4431 As System.Data.DataColumn
    Friend WithEvents DataColumn4432 As System.Data.DataColumn
    Friend WithEvents DataColumn4433 As System.Data.DataColumn
    Friend WithEvents DataColumn4434 As System.Data.DataColumn
    Friend WithEvents DataColumn4435 As System.Data.DataColumn
    Friend WithEvents DataColumn4436 As System.Data.DataColumn
    Friend WithEvents DataColumn4437 As System.Data.DataColumn
    Friend WithEvents DataColumn4438 As System.Data.DataColumn
    Friend WithEvents DataColumn4439 As System.Data.DataColumn
    Friend WithEvents DataColumn4440 As System.Data.DataColumn
    Friend WithEvents DataColumn4441 As System.Data.DataColumn
    Friend WithEvents DataColumn4442 As System.Data.DataColumn
    Friend WithEvents DataColumn4443 As System.Data.DataColumn
    Friend WithEvents DataColumn4444 As System.Data.DataColumn
    Friend WithEvents DataColumn4445 As System.Data.DataColumn
    Friend WithEvents DataColumn4446 As System.Data.DataColumn
    Friend WithEvents DataColumn4447 As System.Data.DataColumn
    Friend WithEvents DataColumn4448 As System.Data.DataColumn
    Friend WithEvents DataColumn4449 As System.Data.DataColumn
    Friend WithEvents DataColumn4450 As System.Data.DataColumn
    Friend WithEvents DataColumn4451 As System.Data.DataColumn
    Friend WithEvents DataColumn4452 As System.Data.DataColumn
    ''' <summary>
    ''' This is the only DataTable among these fields. Its name does not tie any column to it: a
    ''' DataColumn belongs to a table only once it is added to that table's Columns collection.
    ''' </summary>
    Friend WithEvents Table_Teams_2013 As System.Data.DataTable
    ''' <summary>
    ''' Columns declared after the table still have no link to it from this placement. Field order
    ''' has no effect on table membership or on column ordinal positions.
    ''' </summary>
    Friend WithEvents DataColumn4453 As System.Data.DataColumn
    Friend WithEvents DataColumn4454 As System.Data.DataColumn
    Friend WithEvents DataColumn4455 As System.Data.DataColumn
    Friend WithEvents DataColumn4456 As System.Data.DataColumn
#End Region
End Class
