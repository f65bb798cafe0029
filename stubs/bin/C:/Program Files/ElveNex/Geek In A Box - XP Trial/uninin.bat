#!/bin/sh
# Stand-in for the uninstall script that the product's installer lays down: it reports that it ran
# and removes nothing. The line goes to standard output and, where STUB_LOG names a file, to the
# end of that file.
line="uninstall script stand-in: ran"
echo "$line"
if [ -n "$STUB_LOG" ]; then echo "$line" >> "$STUB_LOG"; fi
