#!/bin/sh
# Stand-in for command.com, the Windows shell that Setup Wizard step 1 runs where the system is not
# Windows NT: "command.com /c COMMAND" runs COMMAND through /bin/sh with backslashes turned into
# slashes, the current folder on PATH (the Windows shell finds an exe there) and no globbing.
[ "$1" = /c ] && shift
set -f
PATH=".:$PATH"
eval "$(printf '%s\n' "$*" | tr '\\' '/')"
