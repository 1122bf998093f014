Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' Declared WithEvents, so assigning a new DataColumn to one of these fields moves any
    ''' Handles-bound handlers from the old instance to the new one, and setting it to Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents DataColumn4227 As System.Data.DataColumn
    ''' <summary>
    ''' Each field holds Nothing until a DataColumn is assigned to it. Reading a member through the
    ''' field before then throws NullReferenceException, so code that can run early in the form's
    ''' life should check for Nothing first.
    ''' </summary>
    Friend WithEvents DataColumn4228 As System.Data.DataColumn
    Friend WithEvents DataColumn4229 As System.Data.DataColumn
    Friend WithEvents DataColumn4230 As System.Data.DataColumn
    Friend WithEvents DataColumn4231 As System.Data.DataColumn
    Friend WithEvents DataColumn4232 As System.Data.DataColumn
    Friend WithEvents DataColumn4233 As System.Data.DataColumn
    Friend WithEvents DataColumn4234 As System.Data.DataColumn
    Friend WithEvents DataColumn4235 As System.Data.DataColumn
    Friend WithEvents DataColumn4236 As System.Data.DataColumn
    Friend WithEvents DataColumn4237 As System.Data.DataColumn
    Friend WithEvents DataColumn4238 As System.Data.DataColumn
    Friend WithEvents DataColumn4239 As System.Data.DataColumn
    ''' <summary>
    ''' The only public event a DataColumn exposes is Disposed, inherited from
    ''' MarshalByValueComponent. That is therefore the sole event a Handles clause on these fields
    ''' can bind.
    ''' </summary>
    Friend WithEvents DataColumn4240 As System.Data.DataColumn

    ''' <summary>
    ''' The number in a field name says nothing about the column's position or name in its table.
    ''' Data binding and table lookups find a column by its ColumnName, not by the field that holds
    ''' it.
    ''' </summary>
    Friend WithEvents DataColumn4241 As System.Data.DataColumn
    ''' <summary>
    ''' A DataColumn can belong to just one DataTable at a time. Adding an instance held here to a
    ''' second table's Columns throws ArgumentException, so moving a column means removing it from
    ''' its current Table first.
    ''' </summary>
    Friend WithEvents DataColumn4242 As System.Data.DataColumn
    Friend WithEvents DataColumn4243 As System.Data.DataColumn
    Friend WithEvents DataColumn4244 As System.Data.DataColumn
    Friend WithEvents DataColumn4245 As System.Data.DataColumn
    Friend WithEvents DataColumn4246 As System.Data.DataColumn
    Friend WithEvents DataColumn4247 As System.Data.DataColumn
    Friend WithEvents DataColumn4248 As System.Data.DataColumn
    Friend WithEvents DataColumn4249 As System.Data.DataColumn
    Friend WithEvents DataColumn4250 As System.Data.DataColumn
    Friend WithEvents DataColumn4251 As System.Data.DataColumn
    Friend WithEvents DataColumn4252 As System.Data.DataColumn
    Friend WithEvents DataColumn4253 As System.Data.DataColumn
    Friend WithEvents DataColumn4254 As System.Data.DataColumn
    Friend WithEvents DataColumn4255 As System.Data.DataColumn
    Friend WithEvents DataColumn4256 As System.Data.DataColumn
    Friend WithEvents DataColumn4257 As System.Data.DataColumn
    Friend WithEvents DataColumn4258 As System.Data.DataColumn
    Friend WithEvents DataColumn4259 As System.Data.DataColumn
    Friend WithEvents DataColumn4260 As System.Data.DataColumn
    ''' <summary>
    ''' Assigning a different column to a field does not take the old column out of its DataTable.
    ''' The table keeps its own reference, and only the field points elsewhere.
    ''' </summary>
    Friend WithEvents DataColumn4261 As System.Data.DataColumn
    Friend WithEvents DataColumn4262 As System.Data.DataColumn
    Friend WithEvents DataColumn4263 As System.Data.DataColumn
    Friend WithEvents DataColumn4264 As System.Data.DataColumn
    Friend WithEvents DataColumn4265 As System.Data.DataColumn
    Friend WithEvents DataColumn4266 As System.Data.DataColumn
    Friend WithEvents DataColumn4267 As System.Data.DataColumn
    Friend WithEvents DataColumn4268 As System.Data.DataColumn
    Friend WithEvents DataColumn4269 As System.Data.DataColumn
    Friend WithEvents DataColumn4270 As System.Data.DataColumn
    Friend WithEvents DataColumn4271 As System.Data.DataColumn
    Friend WithEvents DataColumn4272 As System.Data.DataColumn
    Friend WithEvents DataColumn4273 As System.Data.DataColumn
    Friend WithEvents DataColumn4274 As System.Data.DataColumn
    Friend WithEvents DataColumn4275 As System.Data.DataColumn
    Friend WithEvents DataColumn4276 As System.Data.DataColumn
    Friend WithEvents DataColumn4277 As System.Data.DataColumn
    Friend WithEvents DataColumn4278 As System.Data.DataColumn
    Friend WithEvents DataColumn4279 As System.Data.DataColumn
    ''' <summary>
    ''' Because the class is Partial, these names share one scope with every other part of
    ''' Main_2013_Form. A name declared twice across the parts is a compile error.
    ''' </summary>
    Friend WithEvents DataColumn4280 As System.Data.DataColumn

    ''' <summary>
    ''' Friend access lets any type in the same assembly read or replace these columns. A
    ''' replacement also rewires the Handles-bound handlers.
    ''' </summary>
    Friend WithEvents DataColumn4281 As System.Data.DataColumn
    ''' <summary>
    ''' Cell values in a column are read and written through the DataRow indexer, for example
    ''' row(DataColumn4281). That indexer throws ArgumentException when the column is not part of
    ''' the row's table.
    ''' </summary>
    Friend WithEvents DataColumn4282 As System.Data.DataColumn
    Friend WithEvents DataColumn4283 As System.Data.DataColumn
    Friend WithEvents DataColumn4284 As System.Data.DataColumn
    Friend WithEvents DataColumn4285 As System.Data.DataColumn
    Friend WithEvents DataColumn4286 As System.Data.DataColumn
    Friend WithEvents DataColumn4287 As System.Data.DataColumn
    Friend WithEvents DataColumn4288 As System.Data.DataColumn
    Friend WithEvents DataColumn4289 As System.Data.DataColumn
    Friend WithEvents DataColumn4290 As System.Data.DataColumn
    Friend WithEvents DataColumn4291 As System.Data.DataColumn
    Friend WithEvents DataColumn4292 As System.Data.DataColumn
    Friend WithEvents DataColumn4293 As System.Data.DataColumn
    Friend WithEvents DataColumn4294 As System.Data.DataColumn
    Friend WithEvents DataColumn4295 As System.Data.DataColumn
    Friend WithEvents DataColumn4296 As System.Data.DataColumn
    Friend WithEvents DataColumn4297 As System.Data.DataColumn
    Friend WithEvents DataColumn4298 As System.Data.DataColumn
    Friend WithEvents DataColumn4299 As System.Data.DataColumn
    Friend WithEvents DataColumn4300 As System.Data.DataColumn
    Friend WithEvents DataColumn4301 As System.Data.DataColumn
    Friend WithEvents DataColumn4302 As System.Data.DataColumn
    ''' <summary>
    ''' Setting a field to Nothing only drops this form's reference. The column stays in its table's
    ''' Columns collection, and its values stay in the rows.
    ''' </summary>
    Friend WithEvents DataColumn4303 As System.Data.DataColumn

End Class
