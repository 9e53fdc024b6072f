#!/bin/bash
# DATIM API and update server stand-in (http://127.0.0.1:8085/api/dataValueSets, /update/ from stubs/Datim/update): starts it unless it answers.
here=$(cd "$(dirname "$0")" && pwd)
up() { (exec 3<>/dev/tcp/127.0.0.1/8085) 2>/dev/null; }
if ! up; then
  mkdir -p "$here/update"
  nohup mono "$here/bin/Debug/Datim.exe" 8085 datimuser1 YOUR_PASSWORD "$here/update" >"${TMPDIR:-/tmp}/datim-standin.log" 2>&1 &
  for i in $(seq 30); do up && break; sleep 1; done
fi
up
