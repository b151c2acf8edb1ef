' The tests drive WinForms forms on one thread: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
