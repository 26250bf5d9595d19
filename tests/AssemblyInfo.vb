' The programs share one X display: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
