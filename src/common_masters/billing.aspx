<%@ Page Title="" Language="VB" MasterPageFile="~/MasterPage.master" AutoEventWireup="false"
    CodeFile="billing.aspx.vb" Inherits="BL_Billing" %>

<%@ Register Assembly="AjaxControlToolkit" Namespace="AjaxControlToolkit" TagPrefix="asp" %>
<asp:Content ID="Content1" ContentPlaceHolderID="head" runat="server">
    <script type="text/javascript">
        jQuery.ctrl = function (key, callback, args) {
            $(document).keydown(function (e) {
                if (!args) args = []; // IE barks when args is null

                if (e.keyCode == key.charCodeAt(0) && e.ctrlKey) {
                    callback.apply(this, args);
                    return false;
                }
            });
        };

        jQuery.aKey = function (key, callback, args) {
            $(document).keydown(function (e) {
                if (!args) args = []; // IE barks when args is null

                if (e.keyCode == key.charCodeAt(0) && e.altKey) {
                    callback.apply(this, args);
                    return false;
                }
            });
        };

        jQuery.altF10 = function (key, callback, args) {
            $(document).keydown(function (e) {
                if (!args) args = []; // IE barks when args is null

                if (e.keyCode == key.charCodeAt(0) && e.altKey) {
                    callback.apply(this, args);
                    return false;
                }
            });
        };

        jQuery.shiftEnter = function (key, callback, args) {
            $(document).keydown(function (e) {
                if (!args) args = []; // IE barks when args is null

                if (e.keyCode == key.charCodeAt(0) && e.shiftKey) {
                    callback.apply(this, args);
                    return false;
                }
            });
        };
    </script>
    <script src="../Billing/js/billing.js?v=24" type="text/javascript"></script>
    <script src="../Billing/js/Customcontrols.js" type="text/javascript"></script>
    <link href="../Billing/css/billing.css" rel="stylesheet" type="text/css" />
    <link href="../Billing/css/setup.css" rel="stylesheet" type="text/css" />
    <link href="../Billing/css/jquery-ui.css" rel="stylesheet" type="text/css" />
    <style type="text/css">
        .autocomplete_completionListElement  {
            width:150% !important;
        }
    </style>
</asp:Content>
<asp:Content ID="Content2" ContentPlaceHolderID="ContentPlaceHolder1" runat="Server">
    <div style="margin-left: 5px; font-weight: bold; float: left; position: absolute;
        margin-top: 3px;">
        <asp:Label ID="lblDoctorSetting" runat="server" Text="F2 -> Procedure Wise Doctor Selection"
            ToolTip="Procedure Wise Doctor Selection" class="DoctorSetting"></asp:Label></div>
    <div class="AppHeader" style="width: 100%; margin-bottom: 0px;">
        <div style="float: left">
            <label style="display: inline-block;" class="LableHeader">
                Billing
            </label>
        </div>
        <div id="DivPanelMode" runat="server" style="visibility: hidden; float: left; width: 250px;">
            <div id="DivPanelHead" style="color: #ffffff; font-weight: bold;">
            </div>
        </div>
        <div style="float: right; padding-right: 5px; padding-top: 0px;">
            <div style="float: right">
                <div style="float: right; display: none">
                    <asp:Button ID="btEdit" runat="server" CssClass="NewButton FootButton" Text=" Edit "
                        ToolTip="Edit Bill" Style="margin-right: 5px; min-width: 100px;height:30px" Visible="false" />
                </div>
                <div style="float: right">
                    <asp:Button ID="btDelete" runat="server" CssClass="NewButton FootButton" Text=" Cancel "
                        ToolTip="Cancel Bill [Alt+N]" AccessKey="N" Style="min-width: 100px;height:30px"
                        Visible="false" />
                </div>
                <div style="float: left">
                    <button id="btnUnhold" type="button" class="NewButton FootLButton" runat="server"
                        title="Unhold Bill" style="cursor: pointer;min-width: 12%;height:30px">
                                <img class="" src="../img/Unhold.png" style="" alt="Unhold" />Unhold
                            </button>
                </div>
                <div style="float: left">
                    <button id="btnHold" type="button" class="NewButton FootLButton" runat="server" visible="false"
                        title="Hold Bill" style="cursor: pointer;min-width: 100px;height:30px">
                                <img class="" src="../img/Hold.png" style="" alt="Hold" />Hold
                            </button>
                </div>
                <div style="float: left">
                    <asp:Button ID="btnlnkdpatient" runat="server" CssClass="NewButton FootLButton" Text="Linked Patient"
                        ToolTip="Linked Patient" Style="min-width: 100px;height:30px" />
                </div>
                <div style="float: left">
                    <asp:Button ID="btnSearchPatient" runat="server" CssClass="NewButton FootButton"
                        Text="Search [Alt+R]" ToolTip="Search [Alt+R]" AccessKey="R" Style="min-width: 100px;height:30px" />
                </div>
                <div style="float: left">
                    <asp:Button ID="btCancel" runat="server" CssClass="NewButton FootButton" Text="Delete [Alt+L]"
                        ToolTip="Delete [Alt+L]" AccessKey="L" Style="min-width: 100px;height:30px" Visible="false" />
                </div>
                <div style="float: left">
                    <asp:Button ID="btnPrint" runat="server" CssClass="NewButton FootButton" Text="Print [Alt+P]"
                        ToolTip="Print [Alt+P]" AccessKey="P" Style="min-width: 100px;height:30px" />
                </div>
                <div style="float: left">
                    <asp:Button ID="btSave" runat="server" CssClass="NewButton FootButton" Text="Save [Alt+S]"
                        ToolTip="Save [Alt+S]" Style="min-width: 100px;height:30px" />
                </div>
                <div style="float: left">
                    <asp:Button ID="btNew" runat="server" CssClass="NewButton FootButton" Text="Clear [Alt+C]"
                        ToolTip="New Bill" AccessKey="c" Style="min-width: 100px;height:30px" />
                </div>
                <div style="float: left">
                    <asp:Button ID="CloseButton" runat="server" CssClass="NewButton FootButton" Text="Close [Alt+O]"
                        ToolTip="Close [Alt+O]" AccessKey="O" Style="min-width: 100px;height:30px" />
                </div>
                <div style="float: left">
                    <input id="btSearchByPack" runat="server" type="button" value="Select" class="NewButton"
                        style="display: none" />
                </div>
                <div style="float: left">
                    <input id="btnReleaseLock" runat="server" type="button" value="Select" class="NewButton"
                        style="display: none" />
                </div>
                <div style="float: left">
                    <input id="btAmount" runat="server" type="button" value="Select" class="NewButton"
                        style="display: none" />
                </div>
                <div style="float: left">
                    <input id="btRecalculate" runat="server" type="button" value="Select" class="NewButton"
                        style="display: none" />
                </div>
                <div style="float: left">
                    <input id="btGetTax" runat="server" type="button" value="Select" class="NewButton"
                        style="display: none" />
                </div>
                <div style="float: left">
                    <input id="btnScheme" runat="server" type="button" value="Select" class="NewButton"
                        style="display: none" />
                </div>
                <div style="float: left">
                    <input id="btSplitQty" runat="server" type="button" value="Select" class="NewButton"
                        style="display: none" />
                </div>
                <div style="float: left">
                    <input id="btValidate" runat="server" type="button" value="Select" class="NewButton"
                        style="display: none" />
                </div>
                <div style="float: left">
                    <asp:Button ID="btBillSave" runat="server" CssClass="NewButton"
                        Style="margin-right: 5px; width: 100px; display: none" />
                </div>
                <div style="float: left">
                    <asp:Button ID="btCreditlimit" runat="server" CssClass="NewButton"
                        Style="margin-right: 5px; width: 100px; display: none" />
                </div>
                <div style="float: left">
                    <input id="hdnDuplicateSaveBool" runat="server" type="hidden" />
                </div>
                <div style="float: left">
                    <input id="btnContinueSave" runat="server" type="button" style="display: none" />
                </div>
                <div style="float: left">
                    <input id="btDeleteBill" runat="server" type="button" value="button" style="display: none;" />
                </div>
                <div style="float: left">
                    <input id="btSchemeDetails" runat="server" type="button" value="button" style="display: none;" />
                </div>
                <div style="float: left">
                    <input id="btCheckInsurance" runat="server" type="button" value="button" style="display: none;" />
                </div>
                <div style="float: left">
                    <input id="btlinked" runat="server" type="button" value="button" style="display: none;" />
                </div>
                <div style="float: left">
                    <input id="btClearGrid" runat="server" type="button" style="display: none;" />
                </div>
                <div style="float: left">
                    <input id="btSchemeApproval" runat="server" type="button" style="display: none;" />
                </div>
                <div style="float: left">
                    <input id="btDeleteBillDetl" runat="server" type="button" style="display: none;" />
                </div>
                <div style="float:left;">
                    <input id="btGenerateVisit" runat="server" type="button" style="display: none;" />
                </div>
               <div style="float:left;">
                    <input id="btnHoldSave" runat="server" type="button" style="display: none;" />
                </div>
               <div style="float:left;">
                    <input id="btnHoldDetails" runat="server" type="button" style="display: none;" />
                </div>  
                <div style="float:left;">
                    <input id="btnChangeScheme" runat="server" type="button" value="button" style="display: none;" />
                </div>
            </div>
        </div>
    </div>
    <div class="content-page" style="width: 100%; margin: 0 auto;">
        <div class="Title">
            <div style="float: right; margin-right: 5px; margin-left: 5px">
                <p id="DuplicateMsgContianer" runat="server">
                                        </p>
            </div>
            <div style="float: left; width: 8%">
                <label id="lblBillNo">
                    Bill No</label></div>
            <div style="float: left; width: 15%">
                <input id="txtBillNo" class="input_allocate1" onblur="CheckForSpCh();" autocomplete="off" />
            </div>
            <div style="float: left; width: 7%">
                <label id="lblbilldate">
                    Date</label></div>
            <div style="float: left; width: 7%">
                <input id="txtbilldate" class="input_allocate1 Mandatory " autocomplete="off" readonly="readonly"
                    type="text" />
            </div>
            <div style="text-align: center; float: left; width: 7%">
                <label id="lblTime">
                    Time</label>
            </div>
            <div style="float: left; width: 9%">
                <input class="input_allocate1" id="txtTime" runat="server" type="text" readonly="readonly"
                    autocomplete="off" />
            </div>
            <div style="text-align: center; float: left; width: 7%">
                <label id="lblPayType">
                    PayType</label></div>
            <div style="text-align: left; float: left; width: 10%">
                <select id="ddlPType" onchange="PayType(this.value)" class="ddltype Mandatory">
                    <option value="1">Cash</option>
                    <option value="2">Credit</option>
                    <option value="3">Collection</option>
                </select>
            </div>
            <div style="text-align: center; float: left; width: 7%">
                <label id="lblPaymentMode">
                    PayMode</label></div>
            <div style="text-align: left; float: left; width: 10%">
                <asp:DropDownList CssClass="ddltype" ID="ddlPayMode" runat="server" onchange="ShowAmountbtn(this.value,'PayMode',this);PaymodeChange(this.value)">
                </asp:DropDownList>
            </div>
            <div style="text-align: left; float: left; width: 7%">
                <label id="lblScheme">
                    Scheme</label></div>
            <div style="text-align: left; float: left; width: 15%">
                <asp:DropDownList CssClass="ddltype" ID="ddlScheme" runat="server" onchange="ShowAmountbtn(this.value,'Scheme');">
                </asp:DropDownList>
            </div>
        </div>
        <div style="float: left; width: 100%">
            <div style="text-align: center; float: left; width: 13%">
                <label id="lblCollectionDate">
                    Collection Date</label></div>
            <div style="float: left; width: 10%">
                <input id="txtCollDate" class="input_allocate1" type="text" runat="server" onblur="CollectionDate();ValidateDThandle(this);StoreLastCol();"
                    autocomplete="off" readonly="readonly" />
            </div>
            <div style="text-align: center; float: left; width: 4%">
                <label id="lblCashToCollect">
                    CTC</label>
            </div>
            <div style="text-align: left; float: left; width: 9%;">
                <input type="checkbox" id="chkNonCashToCollect" onclick="CashToCollectEvent();" style="width: 37%;
                    float: left" />
                <input id="txtNonCashtoCollect" class="input_allocate1" readonly="readonly" />
            </div>
            <div id="Div2" runat="server" visible="false" style="float: left; width: 9%; display: none">
                <input id="txtRebillmemono" class="input_allocate1" style="background-color: #D6EBFF"
                    readonly="readonly" placeholder="" />
            </div>
            <div id="DivAdvanceBooking" runat="server" style="float: left; width: 16%">
                <div id="div1" runat="server" style="float: left; width: 10%">
                    <input type="checkbox" id="chkadvancebooking" onclick="AdvanceBookingChecked()" />
                </div>
                <div id="Div4" runat="server" style="float: left; width: 80%">
                    <label id="Label2">
                        Advance Booking</label>
                </div>
            </div>
            <div style="text-align: left; float: left; width: 7%">
                <label id="lblReceiptChange">
                   </label>
            </div>
            <div style="text-align: left; float: left; width: 10%">
                <input type="checkbox" id="chkReceiptChange" />
            </div>
            <div id="Div1" style="float: left; text-align: left; width: 12%; font-weight: bold;
                color: #006AFF;">
                <input type="checkbox" id="chkAppoint" onchange="appoin(this)"/><label id="Label1">Doctor Appointment</label>
            </div>
            </div> 
        </div>
        <div style="float: left; text-align: left; width: 10%; font-weight: bold; color: #006AFF;">
                <button id="btnPatientAppointment" title="Patient Appointment" style="cursor: pointer;
                    float: left; height: 29px" type="button" class="NewButton" runat="server">
                    <img class="" style="vertical-align: sub;" src="../newCSS/Img/Calender.png" alt="Appointment" />Patient
                    Visit Details
                </button>
            </div>
        <div style="float: left; width: 100%">
            <div style="text-align: center; float: left; width: 7%">
                <label id="lblMRNo">
                    PRNo <span style="color: #ff0000">*</span> </label></div>
            <div style="float: left; width: 22%">
                <div style="float: left; width: 45%; background: #e6e9eb; border: 1px solid #c5c5c5">
                    <input type="text" id="txtPreDesc" readonly="readonly" style="background: transparent;
                        border: none; outline: none;" autocomplete="off" />
                </div>
                <div style="float: left; width: 50%">
                    <input id="txtMRNo" class="input_allocate2 Mandatory " onkeypress="SearchMRNoClick();"
                        onfocus="ReadMrNORecentPatients()" onblur="txtMrNoBlur();" placeholder="PRNo"
                        autocomplete="off" />
                </div>
                <div style="float: left;">
                    <button type="button" class="NewButton" title="Edit patient details" style="height: 29px"
                        onclick="UpdateDemo(0,0,0);return false;">
                        <img src="../img/Edit.png" alt="Edit" title="Edit patient details" class="LImg" /></button>
                </div>
            </div>
            <div style="float: left; text-align: left; width: 7%">
                <div style="float: left; width: 90%">
                    <label>
                        Patient Name</label>
                </div>
            </div>
            <div style="text-align: left; float: left; width: 20%">
                <input id="txtPatName" class="input_allocate3 " type="text" style="width: 607px"
                    autocomplete="off" placeholder="Patient Name" onkeypress="NewPatientClickOptional()" />
            </div>
            <div style="text-align: left; float: left; width: 7%">
                <label id="lblVno">
                    VisitNo <span style="color: #ff0000">*</span></label></div>
            <div style="float: left; width: 20%">
                <div style="float: left; width: 45%; background: #e6e9eb; border: 1px solid #c5c5c5">
                    <input type="text" id="txtVpreDesc" readonly="readonly" style="background: transparent;
                        border: none; outline: none;" autocomplete="off" />
                </div>
                <div style="float: left; width: 50%">
                    <input id="txtVno" class="input_allocate2 Mandatory " type="text" placeholder="Visit No"
                        title="Visit No" onkeypress="SearchVnoClick()" onfocus="ReadVisitNORecentPatients()"
                        autocomplete="off" />
                </div>
            </div>
               <div style="float: left; width: 7%">
                <label id="lblVDoctorName">
                    Visit Doctor</label>
            </div>
            <div style="float: left; width: 12%">
                <input id="txtVisitDoctor" class="input_allocate2 " type="text" title="Doctor Name" placeholder="Doctor Name"
                    onkeypress="SearchVDoctorClick()" onfocus="" autocomplete="off" />
            </div>
            <div style="text-align: left; float: left; width: 18%">
                                <input id="btnEvents" onclick="EventSearchPopup()" type="button" value="Select" class="NewButton"
                    style="display: none" />
            </div>
        </div>
        <div style="float: left; width: 100%; display: none">
            <input id="budgno" class="input_allocate1" style="width: 105px;" type="hidden" title="Bill No"
                value="0" />
            <input id="nextbudgno" class="input_allocate1" style="width: 105px;" type="hidden"
                title="Bill No" value="0" />
            <input id="grands" class="input_allocate1" style="width: 85px;" type="hidden" title="Bill No"
                value="0" />
            <input id="openen" type="hidden" value="1" />
        </div>
        <div style="float: left; width: 100%; display: none">
            <div style="float: left; width: 7%">
                <input type="checkbox" id="chkcurrentBill" class="desg_head" onclick="CurrentClick()"
                    title="Current Bill" />
                Detailed
            </div>
            <div style="float: left; width: 7%">
                <input type="checkbox" id="chk_cur" class="deschkbox " onclick="CurrentClick()" title="Details Bill" />
                Summary
            </div>
            <div id="chkVc" style="float: left; width: 10%">
                <input type="checkbox" id="chk_Vac" class="desg_head" onclick="VacanClick()" title="Details Bill" />
                Prev Due
            </div>
            <div id="dvCurClcl" onclick="CurrentClick()" style="float: left; width: 10%; font-size: 12px;
                font-weight: bold; text-decoration: underline; cursor: pointer">
                All Bill
            </div>
            <div onclick="VacanClick()" style="float: left; width: 10%; font-size: 12px; font-weight: bold;
                text-decoration: underline; cursor: pointer">
                All Vaccan
            </div>
        </div>
        <div style="float: left; width: 100%">
            <div style="float: left; width: 7%;">
                <label>
                    Gender</label>
            </div>
            <div style="float: left; width: 5%">
                <input id="txtGender" class="input_allocate1" type="text" title="Gender" autocomplete="off"
                    placeholder="Gender" style="width: 42px;" disabled="disabled" />
            </div>
            <div style="float: left; width: 7%">
                <label id="lblAge">
                    Age</label></div>
            <div style="width: 6%; float: left">
                <input id="txtAge" class="input_allocate1" type="text" title="Age" autocomplete="off"
                    style="width: 38px;" disabled="disabled" placeholder="Age" disabled="disabled" />
            </div>
            <div style="float: left; width: 8%">
                <label id="lblMobile">
                    Mobile</label></div>
            <div style="float: left; width: 11%">
                <input id="txtMobile" class="input_allocate1" type="text" maxlength="50" title="Phone Number"
                    autocomplete="off" placeholder="Mobile" disabled="disabled" />
            </div>
            <div style="float: left; width: 6%">
                <label id="lblIP">
                    IP No</label></div>
            <div style="float: left; width: 15%">
                <input id="txtIP" class="input_allocate1" type="text" autocomplete="off" disabled="disabled"
                    placeholder="IP No" />
            </div>
            <div style="float:left;width:8%">
            <label id="lblemployeeName">Employee Name</label>
            </div>
            <div style="float:left;width:15%">
             <div style="float:left;width:60%">
            <input id="txtEmpolyeeName" class="input_allocate1" autocomplete="off" disabled="disabled" title="Employee Name" placeholder="Employee Name" 
                type="text" style="float:left;" />
             </div>
            <div style="float:left;width:33%">
             <button title="Employee Details" onclick="BindEmployeeData()" type="button" style="height: 29px;float: right" class="NewButton" runat="server">
             <img class="" style="margin-top: 0px;float: right" src="../AppImages/Glyphicon%203.png" alt="Log Details" /> </button>
            </div>
            </div>
            <div style="float: left; width: 5%">
                <label id="lblCompany">
                    Company</label></div>
            <div style="float: left; width: 21%">
                <input id="txtCompany" class="input_allocate1" type="text" maxlength="100" autocomplete="off"
                    title="Company" disabled="disabled" placeholder="Company" />
            </div>
        </div>
        <div style="float: left; width: 100%">
            <div style="float: left; width: 7%">
                <label id="lblEmpDiagnosis">
                    Diagnosis</label></div>
            <div style="float: left; width: 14%">
                <input id="txtEmpDiagnosis" class="input_allocate1" title="Employee Diagnosis" placeholder="Diagnosis"
                    onkeypress="GetEMployeeDiagnosis()" type="text" autocomplete="off" />
            </div>
            <div style="text-align: left; float: left; width: 2%">
                <label id="lblDoc">
                    Admitted Doc</label></div>
            <div style="float: left; width: 13%">
                <input id="txtDoctor" class="input_allocate1" autocomplete="off" title="Doctor Name"
                    placeholder="Doctor Name" onkeypress="SearchDoctorClick()" type="text" />
            </div>
            <div style="float: left; width: 10%">
                <div style="float: left; width: 60%">
                    <label id="lblReference">
                        C/o Doctor</label>
                </div>
            </div>
            <div style="float: left; width: 11%">
                <input id="txtTinDoctor" class="input_allocate1" title="Treating Doctor Name" onkeypress="SearchRefDoctorClick()"
                    type="text" autocomplete="off" placeholder="Treating Doctor" />
            </div>
            <div id="Div3" style="float: left; width: 12%">
                <div style="float: left; width: 55%" runat="server" visible="false">
                    <label id="Label3">
                        C/o Doctor1</label>
                </div>
            </div>
            <div id="cotreatingDoctor1" runat="server" style="float: left; width: 11%">
                <input id="txtRefDoctor" class="input_allocate1" title="Treating Doctor1 Name" runat="server"
                    onkeypress="SearchRefDoctor1Click()" type="text" autocomplete="off" placeholder="Treating Doctor1" />
            </div>
            <div style="float: left; width: 2%">
                <label id="lblCreditLimit">
                    Cr Limit</label></div>
            <div style="float: left; width: 46px">
                <input id="txtCreditLimit" class="input_allocate1" type="text" autocomplete="off"
                    disabled="disabled" title="Credit Limit" placeholder="Credit LIMIT" />
            </div>
            <div style="float: left; width: 2%">
                <label id="lblRefCoPay">
                    CoPay%</label></div>
            <div style="float: left; width: 87px">
                <input type="text" id="txtRefCoPay" class="input_allocate1 Mandatory " />
                <button type="button" id="btcavail" class="NewButton" title="Co-Pay Availability"
                    style="display: none;" onclick="GetCoPayCheck(this)">
                    &#8730;</button>
            </div>
        </div>
        <div id="batchentrydv" class="TitleHDiv" style="width: 100%; margin-top: 20px; display: none">
            <div style="width: 100%; float: left">
                <div style="float: left; width: 50%">
                    <label id="lblbatchentry" style="display: inline-block;">
                        Batch Entry[Alt +F11]</label>
                </div>
                <div style="float: left; width: 50%">
                    <div style="float: right; margin-right: 4px">
                        <label id="batchclose" style="display: inline-block;">
                            X</label>
                    </div>
                </div>
            </div>
            <div style="float: left; width: 100%; background-color: #E9E9E9">
                <div style="float: left; width: 100%">
                    <div style="float: left; width: 11%;">
                        <label>
                            Lab Ref.No.</label>
                    </div>
                    <div style="float: left; text-align: left; width: 15%">
                        <input id="txtlabrenno" class="input_allocate3 " type="text" />
                    </div>
                    <div style="float: left; width: 11%;">
                        <label>
                            Remarks</label>
                    </div>
                    <div style="float: left; text-align: left; width: 15%">
                        <input id="txtlabremarks" class="input_allocate3 " type="text" />
                    </div>
                    <div style="float: left; width: 11%;">
                        <label>
                            Approval No.</label>
                    </div>
                    <div style="float: left; text-align: left; width: 15%">
                        <input id="txtApproveno" class="input_allocate3 " type="text" />
                    </div>
                </div>
            </div>
        </div>
        <div id="grdarea" style="float: left; overflow: auto; min-height: 207px; max-height: 299px;
            width: 100%; color: #000000; font-weight: bold; background-color: #ffffff;">
            <table id="grdTest" class="dataheaderInvCtrl k_w">
                <thead>
                    <tr>
                        <th style="text-align: left; width: 2%;">
                            <input type="checkbox" id="checkbilldetails" />
                        </th>
                        <th style="display: none">
                            Bill No
                        </th>
                        <th style="display: none">
                            Service Type
                        </th>
                        <th style="text-align: left; width: 30%;">
                            Description
                        </th>
                        <th style="text-align: right; width: 5%;">
                            Qty
                        </th>
                        <th style="text-align: right; width: 5%;" class="gridcolhide">
                            Rate
                        </th>
                        <th style="text-align: right; width: 8%;">
                            Amount
                        </th>
                        <th style="text-align: right; width: 8%;">
                            Disc%
                        </th>
                        <th style="text-align: right; width: 8%;">
                            Disc
                        </th>
                        <th style="text-align: right; width: 8%;">
                            NetAmount
                        </th>
                        <th style="text-align: right; width: 5%;">
                            Doc%
                        </th>
                        <th style="text-align: right; width: 8%;">
                            Doctor Amt
                        </th>
                        <th style="text-align: left; width: 7%;">
                            Validity Date
                        </th>
                        <th style="text-align: left; width: 10%;">
                            Doctor Name
                        </th>
                        <th style="text-align: left; width: 10%;">
                            Remarks
                        </th>
                        <th style="text-align: center; width: 2%; display: none">
                        </th>
                        <th style="display: none">
                            Doctor String
                        </th>
                        <th style="display: none">
                            Current Date
                        </th>
                        <th style="display: none">
                            Current ED Flag
                        </th>
                        <th style="display: none">
                            Current Linked
                        </th>
                        <th style="display: none">
                            Bill Srno
                        </th>
                        <th style="display: none">
                            Tax Status
                        </th>
                        <th style="display: none">
                            Repeat Qty
                        </th>
                        <th style="display: none">
                            ItrId
                        </th>
                        <th style="display: none">
                            IschangedcoPay
                        </th>
                        <th style="display: none">
                            ProductId
                        </th>
                        <th style="display: none">
                            parentitrid
                        </th>
                        <th style="display: none">
                            Disc Amt
                        </th>
                        <th style="display: none">
                            bit_taxFlag
                        </th>
                        <th style="display: none">
                            Tax Amount
                        </th>
                        <th style="display: none">
                            Tax ID
                        </th>
                        <th style="display: none">
                            Batch No
                        </th>
                        <th style="display: none">
                            Expiry Date
                        </th>
                        <th style="text-align: left; width: 2%;">
                        </th>
                        <th style="display: none">
                            Doc Id
                        </th>
                        <th style="display: none">
                            Book Id
                        </th>
                        <th style="display: none">
                            Frequency Name
                        </th>
                        <th style="display: none">
                            Tempoarary ITRID
                        </th>
                        <th style="display: none">
                            LabRefNo
                        </th>
                        <th style="display: none">
                            UnitofMeasuretype
                        </th>
                        <th style="display: none">
                            vaccinationID
                        </th>
                        <th style="display: none">
                            storeID
                        </th>
                        <th style="display: none">
                            From Time
                        </th>
                        <th style="display: none">
                            To Time
                        </th>
                        <th style="display: none">
                            Date & Time
                        </th>
                        <th style="display: none">
                            Time Measuretype
                        </th>
                        <th style="display: none">
                            holditrid
                        </th>
                    </tr>
                </thead>
                <tbody>
                    <tr></tr>
                </tbody>
            </table>
        </div>
        <div style="float: left; width: 100%; border-top: 1px solid #c3cde0; height: auto;">
            <div id="empdiv" style="float: left; display: none; width: 22%">
                <div style="float: left; width: 16%; display: 1;">
                    <label style="color: #d91713; font-weight: bold; width: 847%">
                        Emp Dep</label></div>
                <div style="float: left; width: 14%" id="divEmpComment" onclick="EmpCommentSummary1()">
                    <div style="float: left; color: #d91713; font-weight: bold; width: 100%; cursor: pointer;
                        text-decoration: underline">
                        Comment</div>
                </div>
                <div style="float: left; width: 30%">
                    <div style="float: left; width: 100%; color: #d91713; font-weight: bold">
                        Net Remaining:<input id="Netrem" type="hidden" style="width: 177px;" title="Net Remaing Amount"
                            value="0" readonly="readonly" /></div>
                </div>
            </div>
            <div style="float: left; width: 10%" onclick="BindServiceTaken()">
                <div id="lblServiceTaken" title="View Service Taken Date Details" style="float: left;
                    font-weight: bold; text-decoration: underline; cursor: pointer; color: #006AFF;">
                    Service Taken</div>
            </div>
        <div style="float: left;">
          <button title="Lab Authorization" onclick="PreauthLabTaggingClick()" style="margin-left: 5px;
                    cursor: pointer" type="button" class="NewButton" runat="server">
                    <img class="" style="height: 18px; padding-left: 2px" src="../Billing/Img/Lab_authorization.png"
                        alt="Lab Auth" />Lab Authorization
                </button>
        </div>
            <div style="float: left; color: #919090; width: 55%; display: none">
                <div style="float: left; font-weight: bold; width: 7%">
                    Amount
                </div>
                <div style="float: left; width: 7%">
                    <label id="txtTotAmount">
                    </label>
                </div>
                <div style="float: left; font-weight: bold; width: 9%">
                    Disc Amt
                </div>
                <div style="float: left; width: 7%">
                    <label id="txtDiscount">
                    </label>
                </div>
                <div style="float: left; font-weight: bold; width: 6%">
                    CoPay
                </div>
                <div style="float: left; width: 10%">
                    <label id="txtTaxamount">
                        0</label></div>
                <div style="float: left; font-weight: bold; width: 6%">
                    Net Amt
                </div>
                <div style="float: left; width: 12%">
                    <label id="txtNetamount">
                    </label>
                </div>
                <div style="float: left; font-weight: bold; width: 7%;">
                    Sec Amt</div>
                <div style="float: left; width: 7%;">
                    <label id="lblSecondaryamount">
                    </label>
                </div>
            </div>
            <div style="float: left; width: 7%;">
                <label id="lblMnyRcpt">
                    Money Rcpt</label></div>
            <div style="float: left; width: 14%;">
                <label id="lblPreMnyRcptNo">
                </label>
            </div>
        </div>
        <div style="float: left; width: 100%; background-color: #fffdd3; height: auto;display:none">
            <div style="float: left; width: 5%">
                <label id="lblRefDoc">
                    Ref Dr.</label></div>
            <div style="float: left; width: 15%">
                <input id="txtRefDrName" class="input_allocate1 " type="text" autocomplete="off"
                    placeholder="Ref By Doctor" style="width: 150px;" />
            </div>
            <div style="float: left; width: 10%">
                <label id="lblRefhospitalName">
                    Outside Hospital</label></div>
            <div style="float: left; width: 15%">
                <input id="txtRefHospName" class="input_allocate1 " type="text" autocomplete="off"
                    placeholder="Ref Hosp Name" style="width: 150px;" />
            </div>
            <div style="float: left; width: 5%">
                <label id="lblReferalNo">
                    Reff No</label></div>
            <div style="float: left; width: 15%">
                <input id="txtReferalNo" class="input_allocate1" type="text" maxlength="1000" autocomplete="off"
                    maxlength="100" placeholder="Reff No" />
            </div>
            <div style="float: left; width: 8%">
                <label id="lblCurrCoName">
                    Curr Co Name</label></div>
            <div style="float: left; width: 15%">
                <input id="txtCurrCoName" class="input_allocate1 " type="text" autocomplete="off"
                    maxlength="500" placeholder="Curr Co Name" style="width: 150px;" />
            </div>
            <div style="float: left; width: 5%">
                <label id="lblCurrCoPolcy">
                    Curr Co PlNo</label></div>
            <div style="float: left; width: 15%">
                <input id="txtCurrCoPlcy" class="input_allocate1" type="text" maxlength="1000" autocomplete="off"
                    maxlength="100" placeholder="Curr Co Policy No" />
            </div>
        </div>
        <div style="float: left; width: 100%; height: auto; display: inline-block; border-top: 1px solid #c3cde0">
            <div style="float: left; width: 20%">
                <div style="float:left; color: #1c346f; width: 35%">
                    <span style="font-weight: bold; font-size: medium">PayType :</span>
                </div>
                <div id="lblcomppay" style="float:left; color: #1c346f; width: 65%">
                </div>
            </div>
            <div style="float: left; width: 24%">
                <div style="float: left; width: 45%;color: #1c346f">
                    <span style="font-weight: bold; font-size: medium">Balance:</span></div>
                <div id="lblbalance" style="float: left; width: 55%;color: #919090">
                </div>
            </div>
            <div style="float: left; width: 16%;color: #1c346f">
                <div style="float: left; width: 55%">
                    <span style="font-weight: bold; font-size: medium">MR No:</span></div>
                <div id="lblcontactno" style="float: left; width: 45%">
                </div>
            </div>
            <div style="float: left; width: 21%;color: #1c346f">
                <div style="float: left; width: 10%">
                    <span style="font-weight: bold; font-size: medium">G:</span></div>
                <div id="lblgender" style="float: left; width: 80%">
                </div>
            </div>
            <div id="divEmpcrdLmt" onclick="EmpCrLimtdetailsfn()" style="float: left; width: auto;
                display: none">
                <div style="float: left; width: 50%; color: #1c346f">
                    <span style="font-weight: bold; font-size: medium;">Cr Limit: </span>
                </div>
                <div id="lblemprem" style="float: left; width: auto; color: #919090; text-decoration: underline;
                    cursor: pointer;">
                </div>
            </div>
            <div style="float: left; width: 7%;color: #1c346f">
                <div style="float:left; width:23%">
                    <span style="font-weight: bold; font-size: medium">Age:</span>
                </div>
                <div id="lblage" style="float: left; width:77%; color: #919090">
                </div>
            </div>
            <div style="float: left; width: 10%;color: #1c346f">
                <div style="float:left; width:21%">
                    <span style="font-weight: bold; font-size: medium">CoGrp:</span>
                </div>
                <div id="lblCoPayGrp" style="float: left; width:78%; color: #919090">
                </div>
            </div>
            <div style="float: left; width: 30%;color: #1c346f;display:none" onclick="PatientCurrentdueNew()">
                <div style="float: left; width: 40%">
                    <span style="font-weight: bold; font-size: medium">Current Due :</span>
                </div>
                <div id="lblcurrentdue" style="float: left; width: 60%; color: #919090">
                </div>
            </div>
             <div style="float: left; width: 10%;color: #1c346f;" onclick="PatientCurrentdueNew()">
                <div style="float: left; width: 50%">
                    <span style="font-weight: bold; font-size: medium">Current Due :</span>
                </div>
                <div id="lblcurrentdue2" style="float: left; width: 45%; color: #919090">
                </div>
            </div>
            <div style="float: left; width: 30%;color: #1c346f;" onclick="BindPreviousBalance()">
                <div style="float: left; width: 60%; cursor: pointer" title="Get Previous Balance of Remaining Procedures">
                    <span style="font-weight: bold; font-size: medium;border-bottom:2px solid #9DC3F1">Previous Balance :</span>
                </div>
                <div id="lblPrevBalance" style="float: left; width: 38%; color: #919090">
                </div>
            </div>
        </div>
        <div style="width: 100%">
            <div style="float: left; width: 21%; height: auto">
                <div id="divEDTitle" runat="server" class="TitleDisplay">
		                    <label id="lblEDTitle" runat="server" title="">Employee Dependant Details</label>
	                    </div>
            </div>
             <div style="float: left; width: 10%;color: #1c346f;" onclick="billingmoneyreceipt()">
                <div style="float: left; width: 25%">
                    <span style="font-weight: bold; font-size: medium">View </span>
                </div>
                <div id="lblPreMnyRcptNo2" style="float: left; width: 74%;text-decoration: underline; cursor: pointer;color: #1c346f">
                </div>
            </div>
            <div id="divCoPayImag" runat="server" style="float: left; width: 43%; color: #FD0D1B;margin-top: -3px;">
                <div style="float: right; margin-right: 6px">
                    <img id="imgWarning2" alt="" style="height: 16px; width: auto; float: left;"></img>
                </div>
                <div style="float: right; margin-right: -11px">
                    <img id="imgWarning3" alt="" style="height: 23px; width: auto; float: left;"></img>
                </div>
                <div style="float: right;margin: 5px 0px 0px 0px">
                    <label id="lblWarning3" style="color: #fd0d1b;font-weight:600"></label>
                </div>
                <div id="imgWarning" style="float: right">
                </div>
            </div>
        </div>
        <div style="float: left; width: 100%;" class="TotalAmountDetails k_TotalAmountDetlsCtrl">
            <div style="float: left; width:6%">
                                    <label id="lblEpsTotalQty">Tot Qty</label>&nbsp;<label
                                            id="lblTotQty"></label>
                                   
                            </div>
                            <div class="k_TotalAmountDetlsCtrlMargin" style="float: left; width:9%">
                                   
                                        <label id="lblTotalamt">
                                            Total Amt</label>
                                        <label id="lbltotamt">
                                        </label>
                                    
                            </div>
                            <div class="k_TotalAmountDetlsCtrlMargin" style="float: left; width:8%">
                        <label id="">
                                            
                                        </label>
                                        <label id="">
                                        </label>
                                </div>
                            <div class="k_TotalAmountDetlsCtrlMargin" style="float: left; width:8%">
                                   
                                        <label id="Label4">
                                            Disc Amt</label>
                                        <label id="lbldiscamt">
                                        </label>
                            </div>
                            <div class="k_TotalAmountDetlsCtrlMargin" style="float: left; width:8%">
                                    
                                        <label id="Label5">
                                            Net Amt</label>
                                        <label id="lblnetamt">
                                        </label>
                                    
                            </div>
                            <div class="k_TotalAmountDetlsCtrlMargin" style="float: left; width:7%">
                                    
                                        <label id="Label6">
                                            TAX Amt</label>
                                        <label id="lbltaxamt">
                                        </label>
                                    
                            </div>
                        
                            <div class="k_TotalAmountDetlsCtrlMargin" style="float: left; width:8%">
                                
                                        <label id="Label9">
                                          Total CoPay</label>
                                        <label id="lblcopay">
                                        </label>
                                    
                            </div>
                             <div class="k_TotalAmountDetlsCtrlMargin" style="float: left; width:7%">
                                
                                <div style="float: left; width: 100%; background: #ffffff;
                                    height: 27px;">
                                    <label id="Label7">
                                        Sec Amt</label>
                                    <label id="lblsecamt">
                                    </label></div>
                            </div>
                             <div id="DvcDetlTotalTax" style="float: left;margin-right:5px; color: #ffffff; width:7%" onclick="Vattaxdetailsclick()">
                                  
                                        <%--View Tax Details--%>
                                        <div style="float: left; width: 50%; background: #ffffff;
                                    height: 27px;">
                                        <label id="Label11">
                                            View Tax Dtls</label>
                                        </div>
                                    
                            </div>
                             <div style="float: left; width: 7%;display:none">
                               
                                <div style="float: left; width: 50%; background: #ffffff;
                                    height: 27px;">
                                    <label id="Label8" title="MRP">
                                        MRPTot</label>
                                    <label id="lblmrpTot" title="MRP">
                                    </label>
                                </div>
                               
                            </div>
                             <div class="k_TotalAmountDetlsCtrlMargin" style="float: left; margin-right:5px;width:10%;display:none">
                                
                                        <label id="lblcopaytext">
                                            Total CoPay</label>
                                        <label id="lblcopayTotal">
                                        </label>
                                  
                            </div>
                             </div>
       
        <div id="grdTestRow" style="width: 100%; float: left;display:none">
            <div id="div5" style="float: left;margin-right:5px; color: #ffffff; width: 8%" onclick="ErrorPopup()">
                <div style="float: left; width: 50%; color: #1c346f">
                <img src="../Billing/Img/Balance_Remaining_Qty.png" id="imgAppointError" alt=""
                    style="height: 18px; margin-top: 7px;float:right;margin-left:5px" />
            </div>
                        <div style="float: left; width: 50%; background:#ffffff; cursor:pointer;
                                    height: 27px;padding-top: 16px;">
                                            <label style="text-decoration:underline;">
                                                Error List</label>
                                            </div></div>
             <div style="float: left;margin-right:5px; color: #ffffff; width: 8%">
                <div style="float: left; width: 50%; background: #BFDBFF;
                    cursor: pointer; height: 27px;padding-top: 16px;">
                    <label style="cursor: pointer" id="lblShowAppoint" onclick="showapointment();">
                        Show Apntmnt</label>
                    <input type="hidden" id="ShowHide" value="current" />
                </div>
            </div>
            <div style="float: left; text-align: left; width: auto;">
                <input type="radio" checked="checked" id="rbPackage" value="Package" name="TestPackage" style="margin-top:25px;" /></div>
                <div style="float: left; width: 4%; background: #edf5ff;">
                <label id="lblquickPackage" class="QuickPackage" title="Quick Package">
                    Quick Package</label>
            </div>
            <div style="float: left; text-align: left; width: auto;">
                <input type="radio" id="rbTest" value="Test" style="margin-top:25px;" name="TestPackage" /></div>
                <div style="float: left; width: 4%; background: #edf5ff;">
                <label id="lblQuickAdd" class="QuickAdd" title="Quick Test">
                    Quick Test</label>
            </div>
            <div style="float: left; color: #ffffff;; width: 16%; border-left: 1px solid #c3cde0">
                <div style="float: left; width: 46%; background: #BFDBFF;padding-top: 16px;">
                    <label id="Label12" style="color:#1c346f;text-decoration:underline">
                        Current Quick Add</label></div>
            </div>
            <div style="float: left; width: 52%">
                <div id="divname" style="float: left; margin-right: 5px; color: #ffffff; width: 22%"
                    onclick="divNameClick();return false">
                    <label id="lblTestCurrentDate" runat="server" class="" type="text">
                        Name</label>
                </div>
                 <div style="float: left; color: #ffffff; width: 13%; border-left: 1px solid #c3cde0">
                <div style="float: left; width: 46%; background: #BFDBFF;padding-top: 16px;">
                    <label id="Label10" style="color:#1c346f;text-decoration:underline">
                        Name</label></div>
                        </div>
                <div id="divdate" style="float: right; margin-right: 40px; color: #ffffff; width: 27%">
                    <div style="float: left; margin-right: 5px; color: #ffffff; width: 10%;margin-top:16px">
                        <label style="cursor: pointer">
                            <img src="../Billing/Img/Calender.png" onclick="AppointmentSearchPopupvisit()" class="LImg"
                                style="vertical-align: middle">
                        </label>
                    </div>
                    <div class="detlHideDivControl">
                        <div style="float: left; width: 46%; border-left: 1px solid #c3cde0; background: #BFDBFF;padding-top: 16px;">
                            <label id="lblPreviousDate" onclick="PreviousDateClick();return false" title="PreviousDate"
                                style="color:#1c346f;text-decoration:underline">
                                Previous Date</label>
                        </div>
                    </div>
                    <div class="detlHideDivControl">
                        <div style="float: left; width: 46%; border-left: 1px solid #c3cde0; background: #BFDBFF;padding-top: 16px;">
                            <label id="lblNextDate" onclick="NextDateClick();return false" title="NextDate" style="color:#1c346f;text-decoration:underline">
                                Next Date</label>
                        </div>
                    </div>
                    <div style="float: left; width: 46%; border-left: 1px solid #c3cde0; background: #BFDBFF;padding-top: 16px;">
                        <input type="text" id="txtEnterDate" style="color:#1c346f" class="ICOtherRateMedium" title="Date"
                            onclick="showDateFilter1();" onblur="Getname();">
                    </div>
                    
                </div>
            </div>
        </div>
        <div id="grdTestRowdent" style="width:100%;float: left;display:none">
           <div id="Div87" style="float: left;margin-right:5px; color: #ffffff; width: 15%">
            </div>
            
           <div style="float: left; color: #ffffff; width: 13%; border-left: 1px solid #c3cde0">
                <div style="float: left; width: 40%; background: #BFDBFF;padding-top: 16px;">
                    <label id="Label13" style="color:#1c346f;text-decoration:underline">
                        Tooth</label></div>
            </div>
            <div style="float: left; color: #ffffff; width: 13%; border-left: 1px solid #c3cde0">
                <div style="float: left; width: 40%; background: #BFDBFF;padding-top: 16px;">
                    <label id="Label14" style="color:#1c346f;text-decoration:underline">
                        Surface</label></div>
            </div>
            <div style="float: left; color: #ffffff; width: 13%; border-left: 1px solid #c3cde0">
                <div style="float: left; width: 45%; background: #BFDBFF;padding-top: 16px;">
                    <label id="Label15" style="color:#1c346f;text-decoration:underline">
                        Stencil</label></div>
            </div>
        </div>
        <div id="grdTest123" style="width: 100%; float: left">
            <table id="grdTest1" class="datatableInvCtrl k_w">
                <thead>
                    <tr>
                        <th style="text-align: left; width: 2%;" class="TestGridHead">
                            SNo
                        </th>
                        <th id="Div4jtgfd" style="text-align: left; width: 14%; display: none;" class="TestGridHead">
                            Name
                        </th>
                        <th id="Div394" style="text-align: left; width: 14%;" class="TestGridHead">
                        </th>
                        <th id="Div8903" style="text-align: left; width: 13%;" class="TestGridHead">
                        </th>
                        <th id="Div83" style="text-align: left; width: 13%;" class="TestGridHead">
                        </th>
                        <th id="Div384" style="text-align: left; width: 13%;" class="TestGridHead">
                        </th>
                        <th id="Div3" style="text-align: center; width: 7%; cursor: pointer" class="TestGridHead"
                            onclick="Comment();return false">
                        </th>
                        <th id="divEmpBenefty222" style="text-align: left; width: 5%; display: none" class="TestGridHead">
                        </th>
                        <th id="Div45" style="text-align: left; width: 10%" class="TestGridHead">
                            <select id="selectNew" runat="server" style="width: 50px; font-size: 13px; float: left;display:none">
                            </select>
                        </th>
                        <th style="display: none" class="TestGridHead">
                            Date & Time
                        </th>
                        <th id="Div38334tf" style="display: none" class="TestGridHead">
                            Date
                        </th>
                        <th style="display: none" class="TestGridHead">
                            IteID
                        </th>
                        <th style="display: none" class="TestGridHead">
                            Conversion Factor
                        </th>
                        <th style="display: none" class="TestGridHead">
                            PackageMode
                        </th>
                    </tr>
                </thead>
                <tbody>
                </tbody>
            </table>
        </div>
        <div style="float: left; display: none; width: 15%">
    <div style="float: left; width: 70%">
       <select id="selectNew" onclick="grdComplete();" style="width:100%;font-size:13px;float:left">
                   
                        </select>
            </div>
            <div style="float: left; width: 30%">
                <label id="lblnotetraynotes">
                    Notes</label>
            </div>
            </div>
        <div style="float: left; width: 100%;">
          
            
            <div style="float:left; width: 2%">
                <button type="button" id="btnDelete" class="FootButton" title="Delete Selected Row">
                    <img class="LImg" src="../img/Deleted.jpg" />
                </button>
            </div>
            <div id="dvComment" style="float: left; color: #ffffff; width: 5%">
                <div style="float: left; width: 100%; background: #BFDBFF; cursor: pointer; height: 27px">
                    <label style="cursor: pointer; text-decoration: underline" runat="server" id="lblRemarkPop"
                        class="remarkLabel">
                        Add Remarks</label></div>
            </div>
            <div style="float: left; width: 10%;display:none">
                                        <div id="Div40" style="float: left; width: 20%; display: none; padding: 5px 0;">
                                           
                                                <input runat="server" id="ChkURNo" type="checkbox"/>
                                    </div>
            <div style="float: left; color: #ffffff; width: 9%">
                <div style="float: left; width: 100%; background: #FFFFFC; cursor: pointer; height: 27px">
                    <label onclick="AddAllNew()" id="lblSelectAll" style="cursor: pointer; color: Green;
                        text-decoration: underline">
                        Select All</label></div>
            </div>
            <div style="float: left; color: #ffffff; width: 12%">
                <div style="float: left; width: 100%; background: #FFFFFC; cursor: pointer; height: 27px">
                    <label id="lblDelSelect" onclick="DelselectAll()" style="cursor: pointer; color: Red;
                        float: left; text-decoration: underline; padding-top: 9px">
                        Delete Selected</label></div>
            </div>
            <div style="float: left; width: 9%;display:none">
                <div style="float: left; width: 100%; background: #F9F9FC; cursor: pointer; height: 27px">
                    <label onclick="ClickBreakup()" id="lbllblBreakup" style="cursor: pointer; color: Green;
                        text-decoration: underline">
                        Package Breakup</label></div>
            </div>
            <div style="float: left; color: #ffffff; width: 13%">
                <div style="float: left; width: 100%; background: #FFFFFC; height: 27px">
                    <label onclick="BackBreakup()" id="lblBackBreakup" style="cursor: pointer; color: Red;
                        text-decoration: underline">
                        Package Profile</label></div>
            </div>
            <div style="float: left; width: 16%">
                <div style="background: #0b3984; float: left; cursor: pointer; margin-left: 4px;margin-top: 6px;">
                    <img id="imgError" src="../Billing/Img/Error.png" alt="Shift Find" style="cursor: pointer;
                        height: 17px; margin-left: 5px; margin-top: 6px" onclick="ErrorPopup();return false" /></div>
                <div style="float: left; width: 80%; background: #FFFFFC; cursor: pointer; height: 27px">
                    <label style="cursor: pointer; text-decoration: underline" id="lblErrorList" onclick="ErrorPopup();return false">
                        Error List</label></div>
            </div>
            <div style="width: 20%; right: 0%; float: right">
                <div style="float: right; width: 50%;">
                    <select id="slcRate" class="input_allocate2" style="text-align: right" onchange="RateChange()">
                    </select></div>
                <div style="float: right; width: 48%;margin-top: 4px;">
                    <label style="display: inline-block; text-align: right">
                        Rates</label></div>
            </div>
            <div id="divRateChange1" style="float: right;display:none; width: 10%">
                <div id="divHeader" style="float: left; display: none">
                    <div style="width: 20px; float: left;">
                        <img src="../img/M_Increase_Sm.png" style="vertical-align: middle; cursor: pointer"
                            onclick="IncreaseRateValue()" />
                    </div>
                    <div style="width: 20px; float: left;">
                        <img src="../img/M_Decrease_Sm.png" style="vertical-align: middle; cursor: pointer"
                            onclick="DecreaseRateValue()" /></div>
                </div>
                <div style="float: left;">
                    <div style="float: left; width: 70%">
                        <label style="text-align: right; display: inline-block; vertical-align: middle;margin-top: 4px;">
                            Rate Factor</label>
                    </div>
                    <div style="float: left; vertical-align: middle;width: 25%;">
                        <input id="txtRateChangeValue" type="text" class="ICOtherRateMedium" style="width: 48%"
                            value="100" onchange="RateChangeValue()" />
                    </div>
                </div>
            </div>
            <div style="float: left; width: 8%; display: none">
                <select class="slMedium" id="slcActiveBill">
                </select>
            </div>
            <div style="margin-top: 3px; float: left; width: 10%;display:none">
                <label id="lblpaymode">
                    Rate Change</label>
                <select style="width: 108px; margin-top: 4px" onchange="RateChange()" id="slcRate">
                </select>
            </div>
        <div id="dvDatechange" style="float: left; margin-left:120px; color: #ffffff;">
                <div style="float: left; width: 100%; background: #FFFFFC;
                        height: 27px;padding-top:14px;padding-right:20px;">
                        <input type="checkbox"  name="action expanded" id="chkItemDelete" runat="server" />Identify as Frequent Item
                    </div>
                </div>
        </div>
    </div>
    <button id="SplitPopupOpen" onclick="SplitPopupOpenClick()" type="button" style="display: none;
        height: 29px; float: right" class="NewButton" runat="server">
        <img class="" src="../Billing/img/Discount.png" alt="Split" />Split
    </button>
    <button id="contBtn" onclick="contBtnClick();return false" type="button" style="display: none;
        height: 29px; float: right" class="NewButton ContinueButton" runat="server">
        <img class="" src="../img/Calender.png" alt="Continue" />Continue
    </button>
    <button id="btReceiptsPopup" onclick="ReceiptssearchPopup()" type="button" style="display: none;
        height: 29px" class="NewButton ContinueButton" runat="server">
        <img class="" src="../Billing/img/card.png" alt="Receipt" />Receipt
    </button>
    <button id="btShortCutKeys" type="button" title="Short Cut Keys" class="NewButton"
        runat="server" style="height: 29px" onclick="ShortCutKeysSearchPopup();return false">
        <img class="" src="../Billing/Img/Flag_red.png" alt="Visit" />Keys
    </button>
    <button id="btIPVisit" title="Patient IP Details" onclick="ClickIPVisit()" style="display:none;
        height: 29px" type="button" class="NewButton" runat="server">
        <img class="" src="../Billing/Img/NewAppointment.png" alt="Visit" />
    </button>
    <asp:TextBox ID="txtProcremark" runat="server" class="input_allocate4 Mandatory"
        TextMode="MultiLine" Rows="50" autocomplete="off"
        Style="height: 150px; text-align: left; width: 335px" MaxLength="1000"></asp:TextBox>
    <input type="button" value="Apply" style="display:none" id="applyBTN" runat="server" />
    <br />
    <div style="font-size: 12pt; font-weight: bold; float: left; margin-left: -455px;
        margin-top: -268px; position: absolute">
    </div>
    <asp:Panel ID="BackgroundCP1" BackColor="Black" runat="server" class="ModalPopupBG"
        Style="float: left; display: none; z-index: 100001; height: 100%; width: 130%;
        position: absolute; top: 0px; left: 0px; opacity: .40; filter: alpha(opacity=40)">
    </asp:Panel>
</asp:Content>
