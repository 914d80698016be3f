' The client keeps its user, location and data in shared state, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
