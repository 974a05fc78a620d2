#!/bin/sh
# Stand-in for the Windows help viewer. Help.ShowHelp under Mono runs $MONO_HELP_VIEWER with the
# help file's path: this turns a Windows path into a Linux one, writes it to $HELP_VIEWER_LOG when
# that is set, and opens the file with xchm where it is installed.
path=$(printf '%s' "$1" | tr -d '"' | tr '\\' '/')
if [ ! -f "$path" ]; then
    echo "help file not found: $path" >&2
    exit 1
fi
[ -n "$HELP_VIEWER_LOG" ] && echo "$path" >> "$HELP_VIEWER_LOG"
if command -v xchm >/dev/null 2>&1; then
    exec xchm "$path"
fi
echo "help file: $path"
