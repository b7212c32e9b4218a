<%@ Control Language="C#" AutoEventWireup="false" Inherits="Home_Controls_ctlPressReleaseTimeLiveRelease_2_1" %>
<h2>Press release: release 2.1</h2>
<p>Release 2.1 brings attendance with approval, time off balances with an audit of every change, customizable
    dashboard charts and the exchange of time entries with QuickBooks Online.</p>
