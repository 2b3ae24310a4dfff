' The tests share one install folder, one database and the Windows Forms message loop: run them
' one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
