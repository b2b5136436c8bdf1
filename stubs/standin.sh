#!/bin/sh
# Stand-in for the Windows programs that Form1's buttons start; it is none of them. Started under
# any of their names (the links in stubs/bin and stubs/WINDOWS), it records the name it was started
# as and its arguments on standard output and, where STANDIN_LOG names a file, as a line appended
# to that file. Then it exits.
line=$0
for arg in "$@"; do line="$line $arg"; done
echo "$line"
if [ -n "$STANDIN_LOG" ]; then echo "$line" >> "$STANDIN_LOG"; fi
