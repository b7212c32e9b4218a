<%@ Control Language="C#" AutoEventWireup="false" Inherits="Home_Controls_ctlPressReleaseFreeHosted" %>
<h2>Press release: a free hosted edition</h2>
<p>Small teams can now track time, expenses and time off online at no charge: sign up, invite the team and start
    entering time the same day. Nothing to install; the data is kept and backed up for you.</p>
