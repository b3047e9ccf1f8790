' The tests share the wizard's shared state and one UI thread, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
