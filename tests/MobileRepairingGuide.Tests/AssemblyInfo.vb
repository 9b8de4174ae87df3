' The tests lay out the same brand folders beside the program, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
