<%@ Page Title="" Language="VB" MasterPageFile="~/Theatre/TheatreMaster.master" AutoEventWireup="false" CodeFile="TheatreBooking.aspx.vb" Inherits="Theatre_TheatreBooking" EnableSessionState="True" EnableViewState="true" %>


<asp:Content ID="Content1" ContentPlaceHolderID="head" runat="Server">
    <script src="../Lib/Js/Theatre.js" type="text/javascript"></script>
     <script src="../Utilities/Js/SearchAndList.js" type="text/javascript"></script>
    <script>
        var HoCode = '<%= Session("HoCode") %>';
    </script>

    <style type="text/css">
        .style4
        {
            width: 107px;
        }
    </style>
</asp:Content>
<asp:Content ID="Content2" ContentPlaceHolderID="ContentPlaceHolder1" runat="Server">

    <table>
        <tr>
            <td>
                <input type="button" id="btnShowDate" runat="server" class="NewButton" style="font-size: 12px; width: 110px;
                color: #2779aa; vertical-align: bottom;" ClientIDMode="Static" />
            <img class="NewButton" id="btnNextDate" title="Next" src="../img/Right.png" style="vertical-align: bottom;">
            <input type="hidden" id="txtSelectedDate" runat="server" clientidmode="Static" />
            </td>
        </tr>
        
     </table>
   
  
</asp:Content>
