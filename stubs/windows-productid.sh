#!/bin/sh
# Stand-in for the Windows host's own value: every Windows holds its ProductID under
# HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion, Mono's registry does not.
# This writes a sample ProductID there, through Mono's own registry API, so that formMain's
# registration check can read it. It makes no registration code: the check still answers demo.
exec csharp -e 'Microsoft.Win32.Registry.SetValue(@"HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion", "ProductID", "00000-000-0000000-00000");'
