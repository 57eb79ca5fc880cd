' All tests share the program's globals and its one UI thread, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
