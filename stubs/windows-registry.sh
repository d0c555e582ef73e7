#!/usr/bin/env bash
# Stand-in for a Windows machine's registry content. Mono emulates the registry with files;
# this makes, under $MONO_REGISTRY_PATH/LocalMachine, the keys SSD Tweaker reads and writes,
# with the values of a fresh Windows 7 (the XP-only services included), where they are missing.
set -eu
hive="${MONO_REGISTRY_PATH:?set MONO_REGISTRY_PATH}/LocalMachine"

key() { # key PATH NAME=VALUE... (DWORD values)
  local dir="$hive/$(echo "$1" | tr 'A-Z\\' 'a-z/')"; shift
  [ -e "$dir/values.xml" ] && return
  mkdir -p "$dir"
  { echo "<values>"
    for v in "$@"; do echo "<value name=\"${v%%=*}\" type=\"int\">${v#*=}</value>"; done
    echo "</values>"; } > "$dir/values.xml"
}

key 'SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters' \
    EnablePrefetcher=3 EnableSuperfetch=3 EnableBootTrace=0
key 'SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management' \
    ClearPageFileAtShutdown=0 LargeSystemCache=0 DisablePagingExecutive=0
key 'SYSTEM\CurrentControlSet\Control\FileSystem' \
    NtfsMemoryUsage=1 NtfsDisableLastAccessUpdate=0 NtfsDisable8dot3NameCreation=0
key 'Software\Microsoft\Windows\CurrentVersion\Explorer' AlwaysUnloadDLL=0
for svc in WSearch=2 CiSvc=3 srservice=2 AeLookupSvc=3 UxSms=2 TabletInputService=3 Themes=2 WebClient=3 msahci=0; do
  key "SYSTEM\\CurrentControlSet\\Services\\${svc%%=*}" Start=${svc#*=}
done
